' Builds the data for a sales report that breaks articles down by portion number. GenerarDatos
' turns the report parameters into a SQL filter, runs one grouped query over document lines, and
' folds the result into one report row per article and portion. Only articles with at least one
' non-combined line whose portion number is above 1 are reported. The rows collect in
' TablaInforme, which is re-sorted and bound with EnlazarListado, and a filter caption is stored
' as the DescParam parameter.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports3
  Public Class ListingReport

    Inherits ParameterListing
      ''' <summary>
      ''' Accumulates one row per article and portion; at the end it is replaced by a copy in sorted
      ''' order.
      ''' </summary>
      Private TablaInforme As New DsInformes.DeparPlusDataTable

    Protected Overrides Sub GenerarDatos()


      Dim Cad As String

      Dim rowproporcion As DsInformesDos.DtProporcionesRow


      Dim HayQueFiltrar As Boolean = CBool(ParametroSQL("ConFiltro"))

      Dim IvaIncluido As Boolean

      Dim miDtProporciones As New DsInformesDos.DtProporcionesDataTable

      Dim Ids() As Decimal = Nothing
      Dim Descripciones() As String = Nothing

      Dim NumProporciones() As Decimal = Nothing
      Dim Proporcione() As String = Nothing

      Dim row As DsInformesDos.DtProporcionesRow

      Dim Dtproporcion As New DsInformesDos.DtProporcionesDataTable

      ' IvaIncluido is the report-level choice; it is combined with each line's own IVA_Incluido
      ' flag when amounts are summed.
      If CBool(ParametroSQL("IvaIncluido")) Then

        IvaIncluido = True

      Else

        IvaIncluido = False

      End If

      Dim Pedir As String = ""

      ' Every branch excludes lines of Tipo 4 and bounds Fecha by the two dates. A Turno of 'T'
      ' means all shifts, so only other values add a Turno condition. If OpcionListar is none of
      ' T, L or G, Pedir stays empty.
      If ParametroSQL("OpcionListar") = "'T'" Then

        If ParametroSQL("Turno") = "'T'" Then

          Pedir = "Documentos_Lineas.Tipo <> 4 AND " _
                & "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " _
                & "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " _
                & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")

        Else

          Pedir = "Documentos_Lineas.Tipo <> 4 AND " _
                & "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " _
                & "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " _
                & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " _
                & "Documentos_Lineas.Turno = " & ParametroSQL("Turno")

        End If

      End If

      If ParametroSQL("OpcionListar") = "'L'" Then

        ' For L, the terminal range is turned into a condition by FiltroLocalesTerminales,
        ' prefixed with Documentos_Lineas. like every other condition here.
        Dim LasCajas As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

        ' An empty list comes back as "()", which would not form a valid condition, so it is
        ' swapped for a condition on terminal 0. The replacement has spaces on both sides because
        ' it is concatenated directly between "AND" and "AND ".
        If LasCajas.Trim = "()" Then LasCajas = " (Documentos_Lineas.Terminal = 0) "

        If ParametroSQL("Turno") = "'T'" Then

          Pedir = "Documentos_Lineas.Tipo <> 4 AND" & LasCajas & "AND " _
                & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")

        Else

          Pedir = "Documentos_Lineas.Tipo <> 4 AND" & LasCajas & "AND " _
                & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " _
                & "Documentos_Lineas.Turno = " & ParametroSQL("Turno")

        End If

      End If

      If ParametroSQL("OpcionListar") = "'G'" Then

        Dim GrupoCajas As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

        ' This is the same empty-list guard as in the L branch, applied to the group filter from
        ' GroupFilterBuilder.
        If GrupoCajas.Trim = "()" Then GrupoCajas = " (Documentos_Lineas.Terminal = 0) "

        If ParametroSQL("Turno") = "'T'" Then

          Pedir = "Documentos_Lineas.Tipo <> 4 AND" & GrupoCajas & "AND " _
                & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")

        Else

          Pedir = "Documentos_Lineas.Tipo <> 4 AND" & GrupoCajas & "AND " _
                & "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " _
                & "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " _
                & "Documentos_Lineas.Turno = " & ParametroSQL("Turno")

        End If

      End If

      ' These conditions refer to Documentos_Cabecera, which is joined only when HayQueFiltrar is
      ' set, so the join below must follow the same flag. TipoSeleccion 1 keeps lines with no
      ' salon and no home delivery, 2 keeps a salon range without home delivery, and 3 keeps home
      ' delivery with no salon.
      If HayQueFiltrar = True Then

        If ParametroInt("TipoSeleccion") = 1 Then Pedir = Pedir & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"

        If ParametroInt("TipoSeleccion") = 2 Then Pedir = Pedir & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"

        If ParametroInt("TipoSeleccion") = 3 Then Pedir = Pedir & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"

      End If

      Dim sCampos As String = ""
      Dim sTabla As String = ""
      Dim sGroupBy As String

      ' Units and both amounts are summed per group. Because IVA_Incluido and both descriptions
      ' are also grouped on, one article and portion pair can come back as several rows, which the
      ' later loop adds together.
      sCampos = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Num_Proporcion, SUM(Documentos_Lineas.Unidades) " _
                             & "AS Unidades, SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, SUM(Documentos_Lineas.Total_Con_Rec_Dto) " _
                             & "AS Total_Con_Rec_Dto, Documentos_Lineas.IVA_Incluido, Documentos_Lineas.Descripcion, Articulos.Descripcion AS DescripcionPLU "

      If HayQueFiltrar Then

        ' Lines join their header on Serie and Numero. Articulos is an outer join, so lines whose
        ' PLU has no article still appear with a null DescripcionPLU.
        sTabla = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON 
                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND
                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero 
                                                LEFT OUTER JOIN dbo.Articulos ON 
                                                    dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"


      Else

        sTabla = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"

      End If


      sGroupBy = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.IVA_Incluido, Documentos_Lineas.Num_Proporcion, Documentos_Lineas.Descripcion, Articulos.Descripcion"

      Ta.FillMasivo(miDtProporciones, sCampos, sTabla, Pedir, "", False, True, sGroupBy)

      Dim iNumPlu As Integer = -1
      Dim nNumPluAnterior As Decimal = -1
      Dim nNumProporcionAnterior As Decimal = -1

      Dim iNularProporcion As Integer = -1

      ' Collects the distinct articles to report. Rows come sorted by PLU, so comparing with the
      ' last accepted PLU is enough to skip repeats, and combined lines (PLU_Aux_Combinado above
      ' 0) are ignored. For example, non-combined PLUs 5, 5, 7 give Ids = {5, 7} and iNumPlu = 1.
      ' With no rows, iNumPlu stays -1 and nothing is reported.
      For Each row In miDtProporciones.Select("Num_Proporcion > 1", "PLU")

        If row.PLU <> nNumPluAnterior AndAlso row.PLU_Aux_Combinado <= 0 Then

          nNumPluAnterior = row.PLU

          iNumPlu = iNumPlu + 1

          ' The first hit allocates the arrays; later hits grow them by one and keep earlier
          ' entries.
          If iNumPlu = 0 Then

            ReDim Ids(0)
            ReDim Descripciones(0)


          Else

            ReDim Preserve Ids(iNumPlu)
            ReDim Preserve Descripciones(iNumPlu)

          End If

          Ids(iNumPlu) = nNumPluAnterior


          ' A missing article description becomes an empty string.
          If Not row.IsDescripcionPLUNull Then

            Descripciones(iNumPlu) = row.DescripcionPLU

          Else

            Descripciones(iNumPlu) = ""

          End If

        End If

      Next

      ' For each collected article, Dtproporcion is built from rows matching this filter, ordered
      ' by portion number. The filter has no Num_Proporcion > 1 condition, so once an article
      ' qualifies, its portion 1 rows are reported as well.
      For i = 0 To iNumPlu

        Dtproporcion = CapaUtil.zDatos.CrearTablaEdicion(miDtProporciones, "PLU = " & CStr(Ids(i)) & " AND PLU_Aux_Combinado <= 0", "Num_Proporcion")

        ' Both trackers restart for each article, so portion numbers from the previous article are
        ' not mistaken for repeats.
        nNumProporcionAnterior = -1

        iNularProporcion = -1

        For Each row In Dtproporcion.Select("", "Num_Proporcion")

          ' Records each distinct portion number once, using the line description of its first row
          ' as the portion's name.
          If row.Num_Proporcion <> nNumProporcionAnterior Then


            nNumProporcionAnterior = row.Num_Proporcion
            iNularProporcion = iNularProporcion + 1

            If iNularProporcion = 0 Then

              ReDim NumProporciones(0)
              ReDim Proporcione(0)

            Else

              ReDim Preserve NumProporciones(iNularProporcion)
              ReDim Preserve Proporcione(iNularProporcion)

            End If

            NumProporciones(iNularProporcion) = nNumProporcionAnterior

            Proporcione(iNularProporcion) = row.Descripcion

          End If

        Next


        For iProporcion = 0 To iNularProporcion

          ' VB keeps the value of locals declared inside a loop from one iteration to the next, so
          ' these are zeroed after each row is added. Without that, each portion would carry the
          ' previous portion's totals.
          Dim nUnidades As Decimal
          Dim nImporte As Decimal

          Dim rowsProporcion() As DataRow = Dtproporcion.Select("Num_Proporcion = " & NumProporciones(iProporcion))


          For Each rowproporcion In rowsProporcion

            nUnidades = nUnidades + rowproporcion.Unidades

            ' Total_Real_Linea is used only when the report asks for tax-included figures and the
            ' line itself is tax-included; otherwise Total_Con_Rec_Dto is added. For example, rows
            ' of 3 units for 4.50 and 1 unit for 1.50 in portion 2 give one report row of 4 units
            ' for 6.00.
            If IvaIncluido = True And rowproporcion.IVA_Incluido = True Then

              nImporte = nImporte + rowproporcion.Total_Real_Linea

            Else

              nImporte = nImporte + rowproporcion.Total_Con_Rec_Dto

            End If

          Next

          ' The article's position i goes first, followed by units, amount, article code and
          ' portion number, then the two descriptions; the date and the remaining values are
          ' fixed.
          TablaInforme.AddDeparPlusRow(CDec(i), zSQL.FechaMinima, nUnidades, nImporte, Ids(i), NumProporciones(iProporcion), 0, 0, Descripciones(i), Proporcione(iProporcion), "", 0)

          nUnidades = 0
          nImporte = 0

        Next

      Next

      Cad = ""

      If HayQueFiltrar = True Then

        If ParametroInt("TipoSeleccion") = 1 Then Cad = "Filtrado por : BARRA"
        If ParametroInt("TipoSeleccion") = 2 Then Cad = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
        If ParametroInt("TipoSeleccion") = 3 Then Cad = "Filtrado por : SERVICIO A DOMICILIO"

      End If

      ' The caption is published as the DescParam parameter; it stays empty when no filter is on
      ' or TipoSeleccion is outside 1 to 3.
      AsignarParametro("DescParam", Cad, True)

      ' Select sorts only the returned array, not the table. So a schema-only Clone is filled by
      ' ImportRow in Numerico3 order and then replaces TablaInforme, and the listing is bound to
      ' that ordered copy.
      Dim TablaInformeOrdenada As DsInformes.DeparPlusDataTable = CType(TablaInforme.Clone(), DsInformes.DeparPlusDataTable)
      For Each FilaOrd As System.Data.DataRow In TablaInforme.Select("", "Numerico3")
        TablaInformeOrdenada.ImportRow(FilaOrd)
      Next
      TablaInforme = TablaInformeOrdenada

      EnlazarListado(TablaInforme)


    End Sub

  End Class

End Class
