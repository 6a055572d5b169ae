''' <summary>
''' Copies the temporary prices stored for one terminal into article master data and, on request,
''' into billing tariffs, article profiles and customers' agreed prices, all inside one transaction.
''' Each temporary row names an article, a price and flags for which of the five sale prices it
''' replaces. Articles are updated first; then profiles (mode 2: the codes in pQueArticulos, mode 3:
''' every row of Perfiles_Terminal); then, if asked, every customer's agreed prices. The first read
''' or save that fails sets Excepcion and returns False, and Tran.Complete is reached only when
''' every step has succeeded.
''' </summary>
Public Class PriceUpdater

    '% ModificarPreciosArticulosTemporales
    Public Shared Function UpdateTerminalPrices(ByVal pTerminal As Decimal, ByVal pActualizarPerfiles As Integer, _
                               ByVal pQueArticulos As Decimal(), _
                               ByVal pActualizarClientes As Boolean, ByVal pActualizarTarifas As Boolean, ByVal pModoTarifas As Integer, ByVal pTarifas As Decimal(), ByRef Excepcion As String) As Boolean
        Dim pIVA As Decimal
        ' One money helper, rounded for sales totals, is reused to split each tax-inclusive price
        ' into its base.
        Dim Din As New CapaUtil.zClsDinero(CapaUtil.zDecimales.TipoRedondeo.VentasParaTotal)
        Dim QLTp As New CapaUtil.zTableAdapter

        Dim TPrecios_Temporales As New CapaDatos.DsPreciosTemporales.Precios_TemporalesDataTable
        Dim Precios_Temporal As CapaDatos.DsPreciosTemporales.Precios_TemporalesRow
        Dim TPerfiles As New CapaDatos.DsPerfilesArticulos.Perfiles_TerminalDataTable
        Dim Perfil As CapaDatos.DsPerfilesArticulos.Perfiles_TerminalRow

        Dim Tran As CapaUtil.zTransaction

        Try
            ' Joins the current transaction if there is one, otherwise opens a new one; the inner
            ' Finally disposes it on every exit path.
            Tran = CapaUtil.zTransactionManager.NewTransaction(CapaUtil.zTransactionManager.TipoTransaccion.Nueva_o_Existente)
            Try

                ' Loads only the temporary prices of pTerminal; the same table drives the article,
                ' profile and customer passes below.
                QLTp.Fill(TPrecios_Temporales, "*", "Precios_Temporales", String.Format("Terminal = {0}", pTerminal), "", False, True, "")

                Dim Art As New ArticuloMantenimiento(False, False, False, False, False, True, False, False, False, False, False)
                For Each Precios_Temporal In TPrecios_Temporales.Select
                    ' Rows with no price flag and no TarifasGestion flag are skipped here. The
                    ' profile passes further down do not skip them.
                    If Precios_Temporal.Precio1 = False And Precios_Temporal.Precio2 = False And _
                       Precios_Temporal.Precio3 = False And Precios_Temporal.Precio4 = False And _
                       Precios_Temporal.Precio5 = False And Precios_Temporal.TarifasGestion = False Then Continue For

                    ' The article is read with a lock before it is changed; a failed read stops
                    ' the whole run with a translated message that names the article code.
                    If Art.LeerConBloqueo(False, Precios_Temporal.Articulo) = False Then
                        Excepcion = String.Format(Traducs.Traducs.Traduc(16158), Precios_Temporal.Articulo)
                        Return False
                    End If

                    ' The same Precio goes into every flagged column, so a row with Precio1 and
                    ' Precio3 set writes that one value to both PVP1 and PVP3.
                    If Precios_Temporal.Precio1 Then Art.Article.PVP1 = Precios_Temporal.Precio
                    If Precios_Temporal.Precio2 Then Art.Article.PVP2 = Precios_Temporal.Precio
                    If Precios_Temporal.Precio3 Then Art.Article.PVP3 = Precios_Temporal.Precio
                    If Precios_Temporal.Precio4 Then Art.Article.PVP4 = Precios_Temporal.Precio
                    If Precios_Temporal.Precio5 Then Art.Article.PVP5 = Precios_Temporal.Precio

                    If pActualizarTarifas Then
                        ' Mode 2 touches only the billing tariff rows whose Codigo_Tarifa appears
                        ' in pTarifas. If pTarifas is Nothing, GetUpperBound throws and the outer
                        ' Catch returns False.
                        If pModoTarifas = 2 Then

                            Dim nIVA As Decimal
                            Dim qTarifaFacturar As CapaDatos.DsArticulos.Articulos_TarifasFacturRow
                            For j = 0 To pTarifas.GetUpperBound(0)
                                For Each qTarifaFacturar In Art.Lin(6).Select("Codigo_Tarifa = " & pTarifas(j))
                                    nIVA = Art.Article.Codigo_IVA_Venta

                                    ' Looks up the VAT percentage for the article's sale VAT code
                                    ' into pIVA, which the next call uses to split the price.
                                    TaxCalculator.ObtenerPorcentajes(nIVA, pIVA, 0)

                                    Din.Asignar(Precios_Temporal.Precio, pIVA, True, 0)

                                    ' The temporary price is stored as the tax-inclusive price,
                                    ' and the base computed by Din as the price without VAT.
                                    qTarifaFacturar.Precio_Con_IVA = Precios_Temporal.Precio
                                    qTarifaFacturar.Precio_Sin_IVA = Din.ValorBase
                                Next
                            Next
                        End If

                        ' Mode 3 reprices every billing tariff row of the article, regardless of
                        ' pTarifas.
                        If pModoTarifas = 3 Then
                            Dim nIVA As Decimal
                            Dim qTarifaFacturar As CapaDatos.DsArticulos.Articulos_TarifasFacturRow

                            For Each qTarifaFacturar In Art.Lin(6).Select
                                nIVA = Art.Article.Codigo_IVA_Venta

                                TaxCalculator.ObtenerPorcentajes(nIVA, pIVA, 0)

                                Din.Asignar(Precios_Temporal.Precio, pIVA, True, 0)

                                qTarifaFacturar.Precio_Con_IVA = Precios_Temporal.Precio
                                qTarifaFacturar.Precio_Sin_IVA = Din.ValorBase
                            Next
                        End If
                    End If

                    ' The article is saved once, after its sale prices and tariffs have all been
                    ' set.
                    If Art.Grabar(False, True, True, True) = False Then
                        Excepcion = Art.CadenaExcepcion
                        Return False
                    End If

                Next

                'Actualizar precios perfiles columnas de articulos
                If pActualizarPerfiles = 2 Then
                    ' With mode 2 and no codes in pQueArticulos, this pass does nothing.
                    If Not pQueArticulos Is Nothing Then
                        Dim Per As New ProfileLineValidator(True)
                        For i = 0 To pQueArticulos.GetUpperBound(0)
                            ' Each entry is a profile code, turned into a string for the lookup.
                            If Per.LeerConBloqueo(False, pQueArticulos(i).ToString) = True Then

                                For Each Precios_Temporal In TPrecios_Temporales.Select
                                    ' Every temporary row of the terminal is applied to the
                                    ' profile, with its five price flags passed along, and the
                                    ' profile is saved after each one.
                                    Per.AplicarPrecioTemporal(Precios_Temporal.Articulo, Precios_Temporal.Precio, _
                                          Precios_Temporal.Precio1, Precios_Temporal.Precio2, Precios_Temporal.Precio3, _
                                          Precios_Temporal.Precio4, Precios_Temporal.Precio5)


                                    If Per.Grabar(False, True, True, True) = False Then
                                        Excepcion = Per.CadenaExcepcion
                                        Return False
                                    End If
                                Next
                            Else
                                Excepcion = String.Format(Traducs.Traducs.Traduc(16159), pQueArticulos(i))
                                Return False
                            End If
                        Next
                    End If
                End If

                'Actualizar perfil terminal->columnas de artículos
                If pActualizarPerfiles = 3 Then
                    Dim Per As New ProfileLineValidator(True)

                    ' Mode 3 reads every terminal profile with no filter, so every profile is
                    ' locked and updated in turn.
                    QLTp.Fill(TPerfiles, "*", "Perfiles_Terminal", "", "", False, True, "")

                    For Each Perfil In TPerfiles.Select
                        If Per.LeerConBloqueo(False, Perfil.Codigo) = True Then
                            For Each Precios_Temporal In TPrecios_Temporales.Select
                                Per.AplicarPrecioTemporal(Precios_Temporal.Articulo, Precios_Temporal.Precio, _
                                      Precios_Temporal.Precio1, Precios_Temporal.Precio2, Precios_Temporal.Precio3, _
                                      Precios_Temporal.Precio4, Precios_Temporal.Precio5)


                                If Per.Grabar(False, True, True, True) = False Then
                                    Excepcion = Per.CadenaExcepcion
                                    Return False
                                End If
                            Next
                        Else
                            Excepcion = String.Format(Traducs.Traducs.Traduc(16159), Perfil.Codigo)
                            Return False
                        End If
                    Next
                End If

                'Actualizar bases de datos de clientes->backoffice
                If pActualizarClientes Then
                    Dim Cli As New CustomerMaintenance(False, True, False, False, False)
                    Dim TClientes As New CapaDatos.DsClientes.ClientesDataTable
                    Dim Cliente As CapaDatos.DsClientes.ClientesRow
                    Dim PP As CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosRow

                    QLTp.Fill(TClientes, "*", "Clientes", "", "", False, True, "")

                    ' A customer that cannot be read with a lock aborts the run, even if that
                    ' customer has no agreed prices.
                    For Each Cliente In TClientes.Select
                        If Cli.LeerConBloqueo(False, Cliente.Codigo) = False Then
                            Excepcion = String.Format(Traducs.Traducs.Traduc(16160), Cliente.Codigo)
                            Return False
                        End If

                        For Each PP In Cli.Lin(2).Select
                            ' Only temporary prices for the same article as the agreed-price row
                            ' are applied.
                            For Each Precios_Temporal In TPrecios_Temporales.Select("Articulo = " & PP.Articulo)
                                Dim nIVA As Decimal
                                ' The split uses the customer's VAT code, not the article's, so
                                ' one temporary price can give different bases for different
                                ' customers.
                                nIVA = Cli.CustomerRow.Codigo_Iva

                                TaxCalculator.ObtenerPorcentajes(nIVA, pIVA, 0)

                                Din.Asignar(Precios_Temporal.Precio, pIVA, True, 0)

                                PP.Precio_Con_Iva = Precios_Temporal.Precio
                                PP.Precio_Sin_Iva = Din.ValorBase
                            Next
                        Next

                        ' Each customer is saved even when none of its agreed prices matched a
                        ' temporary price.
                        If Cli.Grabar(False, True, True, True) = False Then
                            Excepcion = Cli.CadenaExcepcion
                            Return False
                        End If
                    Next
                End If

                ' Only reached when every pass has succeeded; each early Return leaves the Finally
                ' to dispose the transaction without Complete.
                Tran.Complete()

            Finally
                If Tran IsNot Nothing Then
                    Tran.Dispose()
                End If
            End Try
        Catch ex As Exception
            ' Any exception, from the transaction or from a read, a save or a bound, ends in False
            ' with the exception's message.
            Excepcion = ex.Message
            Return False
        End Try

        ' On success Excepcion is cleared, so callers can check it as well as the result.
        Excepcion = ""
        Return True
    End Function


End Class
