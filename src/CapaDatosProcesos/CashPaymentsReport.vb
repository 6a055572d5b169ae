' Builds a per-customer listing of cash collections for one profile within a date range. Till
' document payments are joined to their headers, filtered by the profile's configured terminals
' and cash payment forms, and summed into four parallel arrays indexed by a normalised tax ID.
' When AppConfiguration.IsInvoiceIxverentionEnabled is true, paid invoice instalments of
' configured series add to the same slots, so a customer's till and invoice payments share one
' total. Customers whose total reaches Cantidad become rows of the bound table, and the profile's
' filer name and tax ID are passed as report parameters.
Partial Public Class SalesReports

    Partial Public Class CashPaymentsReport
        Inherits ParameterListing

        ''' <summary>
        ''' Builds the cash-payments listing for one profile. Payments are summed per normalised tax
        ''' ID from two sources: till payments, and paid invoice instalments when invoice
        ''' ixverention is enabled. Only customers whose total reaches Cantidad are listed.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim Perfil As Decimal
            Dim d_fi As Date
            Dim d_ff As Date

            Dim dtFact_Vtos As New CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_VtoDataTable
            Dim rFV As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_VtoRow

            ' Result table bound to the report; it gets one row per customer whose cash total
            ' reaches Cantidad.
            Dim dtFP_Efectivo As New CapaDatosProcesos.DsListados.DtFPEfectivoDataTable
            ' Payment form codes that count as cash for the profile, compared against each
            ' payment's Forma_Pago through the FP_Efectivo column.
            Dim dtConfigFP_Efectivo As New CapaDatos.DsSII_Config.SII_ConfigFP_EfectivoDataTable
            Dim rConfigFP_Efectivo As CapaDatos.DsSII_Config.SII_ConfigFP_EfectivoRow

            Dim dtConfigTerminales As New CapaDatos.DsSII_Config.SII_ConfigTerminalesDataTable
            Dim rConfigTerminales As CapaDatos.DsSII_Config.SII_ConfigTerminalesRow

            Dim dtConfigSeries As New CapaDatos.DsSII_Config.SII_ConfigSeriesDataTable
            Dim rConfigSeries As CapaDatos.DsSII_Config.SII_ConfigSeriesRow

            ' Collection means counted as cash for invoice instalments not collected from the
            ' till, compared through MC_Efectivo.
            Dim dtConfigMedios As New CapaDatos.DsSII_Config.SII_ConfigMediosCobroEfectivoDataTable
            Dim rConfigMedios As CapaDatos.DsSII_Config.SII_ConfigMediosCobroEfectivoRow

            Dim CIF_Aux, CIF_Aux2 As String
            ' Four parallel arrays that share one index per distinct normalised tax ID: the tax
            ' ID, the customer name, the customer code and the running cash total.
            Dim i_CIFs(), i_DescripcionesCliente() As String, i_CodigosCliente(), i_Importes() As Decimal
            ' Highest index in use; -1 means no customer has been seen yet and the arrays are
            ' still Nothing, so every search loop over 0 To Dim_i_CIF runs zero times.
            Dim Dim_i_CIF As Integer = -1

            ' Inclusive minimum total a customer needs in order to be listed; the parameter value
            ' is converted with CDec.
            Dim Cantidad As Decimal = CDec(ParametroSQL("Cantidad"))
            d_fi = ParametroDate("FechaInicial")
            d_ff = ParametroDate("FechaFinal")
            Perfil = ParametroDec("Perfil")

            ' The four configuration tables are loaded once, filtered by the profile, and then
            ' scanned in memory for every payment.
            Ta.Fill(dtConfigTerminales, "*", "SII_ConfigTerminales", "Perfil = " & Perfil)
            Ta.Fill(dtConfigFP_Efectivo, "*", "SII_ConfigFP_Efectivo", "Perfil = " & Perfil)
            Ta.Fill(dtConfigSeries, "*", "SII_ConfigSeries", "Perfil = " & Perfil)
            Ta.Fill(dtConfigMedios, "*", "SII_ConfigMediosCobroEfectivo", "Perfil = " & Perfil)

            '==========================================================================================================================
            ' Añadimos los cobros de documentos que tengan forma de pago configurada como efectivo
            '==========================================================================================================================
            Dim Campos As String = "dbo.Documentos_Cabecera.Serie, dbo.Documentos_Cabecera.Numero, dbo.Documentos_Cabecera.Tipo, dbo.Documentos_Cabecera.Terminal, dbo.Documentos_Cabecera.Codigo_Cliente, dbo.Documentos_Cabecera.Nombre_Cliente, dbo.Documentos_Cabecera.CIF_Cliente, dbo.Documentos_Pagos.Forma_Pago, dbo.Documentos_Pagos.Importe_Pago, dbo.Documentos_Pagos.Fecha_Pago"
            Dim dtCobrosEfectivo As New CapaDatosProcesos.DsInformesTres.DtCobrosEfectivoDataTable
            ' Only payments whose Fecha_Payment-style date Fecha_Pago falls in the range, on
            ' headers whose Tipo is not 3 and that have a positive customer code, are read.
            Dim Cond As String = "(dbo.Documentos_Cabecera.Tipo <> 3) AND (dbo.Documentos_Cabecera.Codigo_Cliente > 0) AND " & CapaUtil.zSQL.FechaEntre("dbo.Documentos_Pagos.Fecha_Pago", d_fi, d_ff)
            Dim Tablas As String = "dbo.Documentos_Pagos INNER JOIN dbo.Documentos_Cabecera ON dbo.Documentos_Pagos.Serie = dbo.Documentos_Cabecera.Serie AND dbo.Documentos_Pagos.Numero = dbo.Documentos_Cabecera.Numero"
            Ta.Fill(dtCobrosEfectivo, Campos, Tablas, Cond)

            For Each r As CapaDatosProcesos.DsInformesTres.DtCobrosEfectivoRow In dtCobrosEfectivo.Select
                If r.Codigo_Cliente <> 0 Then
                    Dim Fila_Existente As Integer = -1
                    ' The tax ID keeps only characters that appear in this set, each uppercased,
                    ' so spacing and punctuation don't split one customer into several slots; for
                    ' example " b-12.345 678 " becomes "B12345678".
                    Const Valores = "1234567890ABCDEFGHIJKLMNÑOPQRSTUVWXYZabcdefghijklmnñopqrstuvwxyz"
                    Dim i_CIF_Aux As Integer = r.CIF_Cliente.Trim.Length
                    CIF_Aux = Trim(r.CIF_Cliente)
                    CIF_Aux2 = ""
                    For xF As Integer = 0 To i_CIF_Aux - 1
                        Dim xLetra As String = CIF_Aux.Trim.Substring(xF, 1)
                        If InStr(Valores, xLetra) <> 0 Then CIF_Aux2 &= xLetra.ToUpper
                    Next xF
                    CIF_Aux = CIF_Aux2
                    ' Linear search for an existing slot with the same normalised tax ID.
                    For i As Integer = 0 To Dim_i_CIF
                        If i_CIFs(i) = CIF_Aux Then
                            Fila_Existente = i
                            Exit For
                        End If
                    Next i
                    ' A customer gets a slot as soon as it has any payment in range, even a
                    ' non-cash one, in which case its total stays 0 and it is listed only when
                    ' Cantidad is 0 or less.
                    If Fila_Existente = -1 Then
                        Dim_i_CIF += 1
                        ' The first slot needs a plain ReDim because the arrays are still Nothing;
                        ' later slots grow all four arrays together so they keep the same length.
                        If Dim_i_CIF = 0 Then
                            ReDim i_CIFs(0)
                            ReDim i_DescripcionesCliente(0)
                            ReDim i_Importes(0)
                            ReDim i_CodigosCliente(0)
                        Else
                            ReDim Preserve i_CIFs(Dim_i_CIF)
                            ReDim Preserve i_DescripcionesCliente(Dim_i_CIF)
                            ReDim Preserve i_Importes(Dim_i_CIF)
                            ReDim Preserve i_CodigosCliente(Dim_i_CIF)
                        End If
                        ' The code and name come from the first payment that creates the slot;
                        ' later payments under the same tax ID only add to the total.
                        i_CodigosCliente(Dim_i_CIF) = r.Codigo_Cliente
                        i_DescripcionesCliente(Dim_i_CIF) = r.Nombre_Cliente
                        i_CIFs(Dim_i_CIF) = CIF_Aux
                        Fila_Existente = Dim_i_CIF
                    End If
                    ' A payment adds to the total once per matching terminal row and once per
                    ' matching cash form row, so a terminal or form listed twice in the
                    ' configuration adds it twice.
                    For Each rConfigTerminales In dtConfigTerminales.Select
                        If r.Terminal = rConfigTerminales.Terminal Then
                            For Each rConfigFP_Efectivo In dtConfigFP_Efectivo.Select
                                If r.Forma_Pago = rConfigFP_Efectivo.FP_Efectivo Then
                                    i_Importes(Fila_Existente) += r.Importe_Pago
                                End If
                            Next
                        End If
                    Next
                End If
            Next

            Dim Num As Decimal = 0
            If AppConfiguration.IsInvoiceIxverentionEnabled() Then
                ' Recorremos las facturas que tengan asociada la forma de pago
                Cond = CapaUtil.zSQL.FechaEntre("Fecha_Pago", d_fi, d_ff) & " AND (Pagado = 'True')"
                ' Instalments marked as paid whose payment date lies in the same range as the till
                ' payments.
                Ta.Fill(dtFact_Vtos, "*", "FacturasVenta_Vto", Cond)
                For Each rFV In dtFact_Vtos.Select

                    ' Only instalments whose series is configured for the profile are considered.
                    For Each rConfigSeries In dtConfigSeries.Select
                        If rFV.Serie = rConfigSeries.Serie Then
                            ' Instalments collected from the till are matched by payment form
                            ' against FP_Efectivo; the rest are matched by collection means
                            ' against MC_Efectivo.
                            If rFV.Cobro_Desde_Tpv Then
                                For Each rConfigFP_Efectivo In dtConfigFP_Efectivo.Select
                                    If rFV.Forma_Pago = rConfigFP_Efectivo.FP_Efectivo Then
                                        Num += 1

                                        ' The invoice header supplies the tax ID, code and fiscal
                                        ' name; its Nif_Cliente is normalised exactly like the
                                        ' till payments' CIF_Cliente, so both sources meet in the
                                        ' same slot.
                                        Dim Cab As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraRow = NativeInvoiceDocument.ObtenerCabeceraFactura(rFV.Serie, rFV.Num_Factura)

                                        ' Añadimos el cobro a buscar en el control de dinero.
                                        Dim i_CIF_Aux As Integer = Cab.Nif_Cliente.Trim.Length
                                        CIF_Aux = Trim(Cab.Nif_Cliente)
                                        CIF_Aux2 = ""
                                        Const Valores = "1234567890ABCDEFGHIJKLMNÑOPQRSTUVWXYZabcdefghijklmnñopqrstuvwxyz"
                                        For xF As Integer = 0 To i_CIF_Aux - 1
                                            Dim xLetra As String = CIF_Aux.Trim.Substring(xF, 1)
                                            If InStr(Valores, xLetra) <> 0 Then CIF_Aux2 &= xLetra.ToUpper
                                        Next xF
                                        CIF_Aux = CIF_Aux2
                                        Dim Fila_Existente2 As Integer = -1

                                        For i As Integer = 0 To Dim_i_CIF
                                            If i_CIFs(i) = CIF_Aux Then
                                                Fila_Existente2 = i
                                                Exit For
                                            End If
                                        Next i

                                        If Fila_Existente2 = -1 Then
                                            Dim_i_CIF += 1
                                            If Dim_i_CIF = 0 Then
                                                ReDim i_CIFs(0)
                                                ReDim i_DescripcionesCliente(0)
                                                ReDim i_Importes(0)
                                                ReDim i_CodigosCliente(0)
                                            Else
                                                ReDim Preserve i_CIFs(Dim_i_CIF)
                                                ReDim Preserve i_DescripcionesCliente(Dim_i_CIF)
                                                ReDim Preserve i_Importes(Dim_i_CIF)
                                                ReDim Preserve i_CodigosCliente(Dim_i_CIF)
                                            End If
                                            ' A slot created here takes the header's Nombre_Fiscal
                                            ' as the customer name.
                                            i_CodigosCliente(Dim_i_CIF) = Cab.Codigo_Cliente
                                            i_DescripcionesCliente(Dim_i_CIF) = Cab.Nombre_Fiscal
                                            i_CIFs(Dim_i_CIF) = CIF_Aux
                                            Fila_Existente2 = Dim_i_CIF
                                        End If
                                        ' The whole instalment amount counts towards the total;
                                        ' for example, instalments of 400 and 700 for one tax ID
                                        ' add 1100.
                                        i_Importes(Fila_Existente2) += rFV.Importe
                                    End If
                                Next
                            Else
                                ' Instalments not collected from the till use the same normalise,
                                ' search and grow steps, matched on collection means instead of
                                ' payment form.
                                For Each rConfigMedios In dtConfigMedios.Select
                                    If rFV.Medio_De_Cobro = rConfigMedios.MC_Efectivo Then
                                        Num += 1
                                        Dim Cab As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraRow = NativeInvoiceDocument.ObtenerCabeceraFactura(rFV.Serie, rFV.Num_Factura)
                                        Dim i_CIF_Aux As Integer = Cab.Nif_Cliente.Trim.Length()
                                        CIF_Aux = Trim(Cab.Nif_Cliente)
                                        CIF_Aux2 = ""
                                        Const Valores = "1234567890ABCDEFGHIJKLMNÑOPQRSTUVWXYZabcdefghijklmnñopqrstuvwxyz"
                                        For xF As Integer = 0 To i_CIF_Aux - 1
                                            Dim xLetra As String = CIF_Aux.Trim.Substring(xF, 1)
                                            If InStr(Valores, xLetra) <> 0 Then CIF_Aux2 &= xLetra.ToUpper
                                        Next xF
                                        CIF_Aux = CIF_Aux2
                                        Dim Fila_Existente2 As Integer = -1
                                        For i As Integer = 0 To Dim_i_CIF
                                            If i_CIFs(i) = CIF_Aux Then
                                                Fila_Existente2 = i
                                                Exit For
                                            End If
                                        Next i
                                        If Fila_Existente2 = -1 Then
                                            Dim_i_CIF += 1
                                            If Dim_i_CIF = 0 Then
                                                ReDim i_CIFs(0)
                                                ReDim i_DescripcionesCliente(0)
                                                ReDim i_Importes(0)
                                                ReDim i_CodigosCliente(0)
                                            Else
                                                ReDim Preserve i_CIFs(Dim_i_CIF)
                                                ReDim Preserve i_DescripcionesCliente(Dim_i_CIF)
                                                ReDim Preserve i_Importes(Dim_i_CIF)
                                                ReDim Preserve i_CodigosCliente(Dim_i_CIF)
                                            End If
                                            i_CodigosCliente(Dim_i_CIF) = Cab.Codigo_Cliente
                                            i_DescripcionesCliente(Dim_i_CIF) = Cab.Nombre_Fiscal
                                            i_CIFs(Dim_i_CIF) = CIF_Aux
                                            Fila_Existente2 = Dim_i_CIF
                                        End If
                                        ' The amount is added once per matching collection means
                                        ' row.
                                        i_Importes(Fila_Existente2) += rFV.Importe
                                    End If
                                Next
                            End If
                        End If
                    Next
                Next
            End If
            ' Keeps customers whose total is at least Cantidad; with Cantidad 1000, totals of 1100
            ' and 1000 are listed and 999.99 is not.
            For i1 As Integer = 0 To Dim_i_CIF
                If i_Importes(i1) >= Cantidad Then
                    ' The first column gets the slot index, so listed rows follow the order in
                    ' which customers were first seen and skip the indexes of those left out.
                    dtFP_Efectivo.AddDtFPEfectivoRow(i1, i_CodigosCliente(i1), i_DescripcionesCliente(i1), i_CIFs(i1), i_Importes(i1))
                End If
            Next i1
            Dim rPresentador As CapaDatos.DsSII_Config.SII_ConfigRow = ObtenerPresentador(Perfil)
            ' The filer parameters are always assigned, with empty strings when the profile has no
            ' SII configuration.
            If rPresentador IsNot Nothing Then
                AsignarParametro("NombrePresentador", rPresentador.PresentadorNombre)
                AsignarParametro("NifPresentador", rPresentador.PresentadorNIF)
            Else
                AsignarParametro("NombrePresentador", "")
                AsignarParametro("NifPresentador", "")
            End If
            EnlazarListado(dtFP_Efectivo)
        End Sub

        ''' <summary>
        ''' The SII configuration of a profile, which names its filer; Nothing when the profile has
        ''' none.
        ''' </summary>
        Private Function ObtenerPresentador(ByVal Perfil As Decimal) As CapaDatos.DsSII_Config.SII_ConfigRow
            Dim dtConfig As New CapaDatos.DsSII_Config.SII_ConfigDataTable
            ' The profile is passed as a SQL parameter here rather than concatenated into the
            ' condition.
            Ta.FillConParametros(dtConfig, "*", "SII_Config", "Perfil = @Perfil", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", Perfil)})
            If dtConfig.Rows.Count = 0 Then Return Nothing
            ' When several rows match, only the first is used.
            Return dtConfig(0)
        End Function

    End Class

End Class
