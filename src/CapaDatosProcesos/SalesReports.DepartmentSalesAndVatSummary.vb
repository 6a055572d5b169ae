' Builds two sales reports from point-of-sale data: one totals sales per department, and the other
' lists the VAT of each ticket and invoice. DepartmentSalesReport4 reads grouped document lines
' and builds an array of every main and combined auxiliary department code. It then totals each
' department and splits each total into base and VAT before binding a table sorted by
' NumericoInt1. VatSummaryReport3 spreads the five VAT slots of each ticket and invoice into rate
' buckets, builds one row per document and binds a per-rate summary as the "ResumenIva"
' sublisting. Both reports fill the terminal description parameters before binding.
Imports CapaDatosProcesos.DsInformes
Imports CapaUtil

Public Class SalesReports

  ''' <summary>
  ''' Totals sales per department for a terminal, date and optional shift range; a line with an
  ''' auxiliary department counts toward both its main and its auxiliary department.
  ''' </summary>
  Public Class DepartmentSalesReport4
    Inherits ParameterListing

    Protected Overrides Sub GenerarDatos()

      ' DsInf receives one row per department in array order; the base/VAT split loop depends on
      ' that order.
      Dim DsInf As New DeparPlusDataTable
      Dim DsDeparintID As New DsInformes.DtDepartamentosDataTable
      Dim DtDeparintRow As DsInformes.DtDepartamentosRow
      ' These two arrays run in step: index i holds a department code and its description, and
      ' cuentaMatriz is the last used index (-1 while empty).
      Dim matrizCodDepartDec() As Decimal = Nothing
      Dim matrizCodDepartStr() As String = Nothing
      Dim cadenaWhereDocument As String = ""
      ' ParametroSQL returns the value as an SQL literal, so the quoted 'T' means every shift; any
      ' other value adds a Documentos_Lineas.Turno condition. Both branches leave out lines of
      ' Tipo 4.
      If Me.ParametroSQL("Turno") = "'T'" Then
        cadenaWhereDocument = "Documentos_Lineas.Tipo <> 4 AND " & _
                              "Documentos_Lineas.Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND " & _
                              "Documentos_Lineas.Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND " & _
                              "Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND " & _
                              "Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal")
      Else
        cadenaWhereDocument = "Documentos_Lineas.Tipo <> 4 AND " & _
                                     "Documentos_Lineas.Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND " & _
                                     "Documentos_Lineas.Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND " & _
                                     "Documentos_Lineas.Fecha >= " & Me.ParametroSQL("FechaInicial") & " AND " & _
                                     "Documentos_Lineas.Fecha <= " & Me.ParametroSQL("FechaFinal") & " AND " & _
                                     "Documentos_Lineas.Turno = " & Me.ParametroSQL("Turno")
      End If
      Dim selectDepartID As String = ""
      Dim selectFromDepartID As String = ""
      Dim StrGroupByDepartID As String = ""

      ' Grouping by main department, auxiliary department, the IVA_Incluido flag and both
      ' descriptions gives one summed row per combination, so a department can appear in several
      ' rows.
      selectDepartID = "Documentos_Lineas.Departamento, Documentos_Lineas.Departamento_Aux_Combinado, " & _
                        "SUM(Documentos_Lineas.Unidades)AS Unidades, " & _
                        "SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " & _
                        "SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, " & _
                        "Documentos_Lineas.IVA_Incluido, " & _
                        "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, " & _
                        "SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total_Base_Comb_Real_Linea, " & _
                        "SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, " & _
                        "SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, " & _
                        "Departamentos_1.Descripcion AS Nom_Depar, " & _
                        "Departamentos.Descripcion AS Nom_Depar_Aux"

      ' The right join on the auxiliary code keeps every document line even when it has no
      ' auxiliary department; the left join adds the main description, which is null when no
      ' department matches.
      selectFromDepartID = "Departamentos RIGHT OUTER JOIN " & _
                    "Documentos_Lineas ON Departamentos.Codigo = Documentos_Lineas.Departamento_Aux_Combinado LEFT OUTER JOIN " & _
                    "Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1.Codigo"

      StrGroupByDepartID = "Documentos_Lineas.Departamento, Documentos_Lineas.IVA_Incluido" & _
                          ",Departamentos_1.Descripcion" & _
                          ", Departamentos.Descripcion" & _
                          ", Documentos_Lineas.Departamento_Aux_Combinado"

      ' The result is requested with "Departamento" as its ordering, and the main-department pass
      ' below relies on rows with equal codes sitting next to each other.
      Ta.FillMasivo(DsDeparintID, selectDepartID, selectFromDepartID, cadenaWhereDocument, "Departamento", False, True, StrGroupByDepartID)

      ' val starts at -1 so that the first row always differs from it; cuentaMatriz starts at -1
      ' so that the first increment gives index 0.
      Dim cuentaMatriz As Integer = -1
      Dim val As Decimal = -1
      Dim ivaIncluido As Boolean = False

      'Se incluyen las departamentos principales----------------------------------------------------
      'para cada linea del dataTable DsDeparintID
      For Each DtDeparintRow In DsDeparintID
        ' A code is added only when it differs from the previous row's code. For example, the
        ' sorted codes 3,3,5 give the array {3,5}.
        If DtDeparintRow.Departamento <> val Then
          val = DtDeparintRow.Departamento
          cuentaMatriz += 1
          ' The first slot is created plainly and every later one uses ReDim Preserve, so codes
          ' and names already stored are kept as the arrays grow.
          If cuentaMatriz = 0 Then
            ReDim matrizCodDepartDec(0)
            ReDim matrizCodDepartStr(0)
          Else
            ReDim Preserve matrizCodDepartDec(0 To cuentaMatriz)
            ReDim Preserve matrizCodDepartStr(0 To cuentaMatriz)
          End If
          matrizCodDepartDec(cuentaMatriz) = val
          ' A main code with no matching department record gets an empty name instead of a null.
          If Not DtDeparintRow.IsNom_DeparNull() Then
            matrizCodDepartStr(cuentaMatriz) = DtDeparintRow.Nom_Depar
          Else
            matrizCodDepartStr(cuentaMatriz) = ""
          End If
        End If

      Next
      'Se incluyen las departamentos auxiliares----------------------------------------------------
      'para cada linea del dataTable DsDeparintID
      val = -1
      Dim AuxDepartamentos As Boolean = False

      ' Auxiliary codes are added after all main codes, and only when the array does not hold them
      ' yet. Codes added here are also checked for the later rows, so each auxiliary code appears
      ' once.
      For Each DtDeparintRow In DsDeparintID
        ' A value of zero or less means the line has no auxiliary department, so it adds nothing
        ' to the array.
        If DtDeparintRow.Departamento_Aux_Combinado > 0 Then
          'recorremos la matriz de los departamentos
          For i As Integer = 0 To cuentaMatriz
            AuxDepartamentos = False
            If matrizCodDepartDec(i) = DtDeparintRow.Departamento_Aux_Combinado Then
              AuxDepartamentos = True
              Exit For
            End If
          Next
          'hay que incluir el dep auxiliar
          If AuxDepartamentos = False Then
            ' For example, with main codes {3,5} and a row whose auxiliary code is 7, the array
            ' becomes {3,5,7} and takes the row's auxiliary description.
            val = DtDeparintRow.Departamento_Aux_Combinado
            cuentaMatriz += 1
            If cuentaMatriz = 0 Then
              ReDim matrizCodDepartDec(0)
              ReDim matrizCodDepartStr(0)
            Else
              ReDim Preserve matrizCodDepartDec(0 To cuentaMatriz)
              ReDim Preserve matrizCodDepartStr(0 To cuentaMatriz)
            End If
            matrizCodDepartDec(cuentaMatriz) = val
            If Not DtDeparintRow.IsNom_Depar_AuxNull() Then
              matrizCodDepartStr(cuentaMatriz) = DtDeparintRow.Nom_Depar_Aux
            Else
              matrizCodDepartStr(cuentaMatriz) = ""
            End If
          End If
        End If
      Next


      '----------------------------------------------------

      'RELLENAR DataSet
      Dim unidades As Decimal = 0
      Dim total As Decimal = 0
      ' Report rows are numbered from 101 upward, one per department, in array order.
      Dim nr As Integer = 100
      Dim select_string As String

      Dim acumulado_Resto As Decimal = 0
      ' Part of each department total that comes from VAT-included rows, indexed like the matrices.
      Dim matrizTotalIvaIncl(cuentaMatriz) As Decimal

      ' When no lines match, cuentaMatriz stays -1, this loop never runs and both
      ' matrizTotalIvaIncl and the report table stay empty.
      For i As Integer = 0 To cuentaMatriz
        'aqui recogemos las ventas para el departamento principal y el auxiliar
        select_string = "Departamento = " & matrizCodDepartDec(i) & " OR Departamento_Aux_Combinado = " & matrizCodDepartDec(i)
        ' The filter picks every row where this code is either the main or the auxiliary
        ' department, so a combined row is read once for each of its two departments.
        For Each DtDeparintRow In DsDeparintID.Select(select_string)
          ' totalAntes lets the code measure what this single row added to the running total.
          Dim totalAntes As Decimal = total

          ' ivaIncluido holds the flag of the row being read; the split further down uses the
          ' VAT-included part gathered per department instead.
          If DtDeparintRow.IVA_Incluido = True Then
            ivaIncluido = True
          Else
            ivaIncluido = False
          End If
          ' Units are added in full each time the row is picked, so a combined row's units count
          ' in both its main and its auxiliary department.
          unidades += DtDeparintRow.Unidades
          'procedencia del departamento: principal
          'TOTAL
          If DtDeparintRow.Departamento_Aux_Combinado <= 0 Then
            If DtDeparintRow.IVA_Incluido = True Then
              total += DtDeparintRow.Total_Real_Linea
            Else
              total += DtDeparintRow.Total_Con_Rec_Dto
            End If
            'procedencia del departamento: auxiliar
          Else
            ' For a combined row, the main department takes the Base_Comb amount and the auxiliary
            ' department takes the Aux_Comb amount. If both codes are equal, the row adds both
            ' amounts to the same department.
            If DtDeparintRow.Departamento = matrizCodDepartDec(i) Then
              If DtDeparintRow.IVA_Incluido = True Then
                total += DtDeparintRow.Total_Base_Comb_Real_Linea
              Else
                total += DtDeparintRow.Total_Base_Comb_Con_Rec_Dto
              End If
            End If
            If DtDeparintRow.Departamento_Aux_Combinado = matrizCodDepartDec(i) Then
              If DtDeparintRow.IVA_Incluido = True Then
                total += DtDeparintRow.Total_Aux_Comb_Real_Linea
              Else
                total += DtDeparintRow.Total_Aux_Comb_Con_Rec_Dto
              End If
            End If
          End If
          ' Only rows flagged IVA_Incluido add to this department's VAT-included part. For
          ' example, rows adding 50 (included) and 30 (not included) give total 80 and
          ' matrizTotalIvaIncl(i) = 50.
          If DtDeparintRow.IVA_Incluido = True Then
            matrizTotalIvaIncl(i) += total - totalAntes
          End If
        Next
        ' The running units and total are reset after the row is added, so each department starts
        ' again from zero.
        nr += 1
        DsInf.AddDeparPlusRow(nr, zSQL.FechaMinima(), unidades, total, 0, Convert.ToInt32(matrizCodDepartDec(i)), 0, 0, matrizCodDepartStr(i), "", "", 0)
        acumulado_Resto += total
        unidades = 0
        total = 0
      Next
      ' The zClsDinero object is reused for each split, and Asignar is called again before each
      ' ValorBase/ValorIva read.
      Dim lineaDiferenciaAcumulando As New zClsDinero(zDecimales.TipoRedondeo.VentasParaTotal)
      Dim BaseRestada As Decimal

      Dim k As Integer = 0
      ' k follows the order in which rows were added to DsInf, which is the array order i; so
      ' matrizTotalIvaIncl(k) belongs to the same department as the row.
      For Each lin_q_hay_que_tocar As DeparPlusRow In DsInf
        BaseRestada = lin_q_hay_que_tocar.Numerico2

        ' Each department row is split in two parts: its VAT-included part and the rest.
        lineaDiferenciaAcumulando.Asignar(matrizTotalIvaIncl(k), 10, True, 0)
        lin_q_hay_que_tocar.Numerico3 = lineaDiferenciaAcumulando.ValorBase()
        lin_q_hay_que_tocar.Numerico4 = lineaDiferenciaAcumulando.ValorIva()
        ' The remainder is Numerico2 minus the VAT-included part, and it is assigned with the flag
        ' False. The base and VAT of both calls are added together into Numerico3 and Numerico4.
        lineaDiferenciaAcumulando.Asignar(BaseRestada - matrizTotalIvaIncl(k), 10, False, 0)
        lin_q_hay_que_tocar.Numerico3 += lineaDiferenciaAcumulando.ValorBase()
        lin_q_hay_que_tocar.Numerico4 += lineaDiferenciaAcumulando.ValorIva()
        k += 1

      Next

      DsInf.AcceptChanges()
      Dim StrTerminal As String

      ' The descriptions of the first and last terminal become report parameters for the header.
      StrTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalInicial"))
      Me.AsignarParametro("DescTermIni", StrTerminal, True)
      StrTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalFinal"))
      Me.AsignarParametro("DescTermFin", StrTerminal, True)

      'Realmente lo que necesitamos es ordernar por el primer varchar de la tabla pero como no queremos perder el tiempo hacemos esta trampilla.
      Dim DsInfOrdenado As New DeparPlusDataTable
      ' Select with an empty filter returns every row, sorted by NumericoInt1. Importing them into
      ' a new table gives the bound listing that order, while DsInf keeps the order the split loop
      ' needs.
      For Each filaOrdenada As DeparPlusRow In DsInf.Select("", "NumericoInt1")
        DsInfOrdenado.ImportRow(filaOrdenada)
      Next
      DsInfOrdenado.AcceptChanges()

      EnlazarListado(DsInfOrdenado)

    End Sub

  End Class

  ''' <summary>
  ''' Lists each customer ticket and each sales invoice in range with its base and VAT per rate, and
  ''' builds per-rate totals for a summary sublisting.
  ''' </summary>
  Public Class VatSummaryReport3
    Inherits ParameterListing

    Protected Overrides Sub GenerarDatos()

      Dim FechaPor As Boolean, CampoFilterFecha As String
      Dim cadenaDocLin As String = ""
      Dim TmpTAPaso As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
      Dim tmpDs As New DsInformes.GeneralDataTable
      Dim tmpDR As CapaDatos.DsDocumentos.Documentos_CabeceraRow
      Dim clave As Integer = 0

      'Vemos por que fecha buscamos
      If Me.ParametroInt("FechaPor") = 1 Then
        ' When FechaPor is 1, tickets are filtered and dated by Fecha_Sistema and invoices by
        ' Fecha_Factura; otherwise Fecha and Fecha_Operacion are used.
        FechaPor = True
        CampoFilterFecha = "Fecha_Sistema"
      Else
        FechaPor = False
        CampoFilterFecha = "Fecha"
      End If

      ' Only document headers that are not of Tipo 3 and that have a customer code above zero are
      ' read, within the terminal and date range.
      cadenaDocLin = "Tipo <> 3 AND " & _
            "Terminal >= " & Me.ParametroSQL("TerminalInicial") & " AND " & _
            "Terminal <= " & Me.ParametroSQL("TerminalFinal") & " AND " & _
            CampoFilterFecha & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & _
            CampoFilterFecha & " <= " & Me.ParametroSQL("FechaFinal") & " AND " & _
            "(Codigo_Cliente >0)"

      Ta.FillMasivo(TmpTAPaso, "*", "Documentos_Cabecera", cadenaDocLin, "Terminal,Fecha,Numero", False, True, "")

      Dim FechaAMeter As Date
      Dim BaseExenta As Decimal
      Dim BaseSuperRed As Decimal
      Dim BaseRed As Decimal
      Dim BaseGeneral As Decimal
      Dim ImporteExenta As Decimal
      Dim ImporteSuperRed As Decimal
      Dim ImporteRed As Decimal
      Dim ImporteGeneral As Decimal
      Dim TotalExenta As Decimal
      Dim TotalSuperRed As Decimal
      Dim TotalRed As Decimal
      Dim TotalGeneral As Decimal
      Dim TotalBaseExenta As Decimal
      Dim TotalBaseSuperRed As Decimal
      Dim TotalBaseRed As Decimal
      Dim TotalBaseGeneral As Decimal
      Dim SumaTikets As Decimal = 0

      ' Each header holds five rate/base/amount slots. A slot is added to the bucket whose rate
      ' matches 0, 4, 10 or 21, and a slot with any other rate is left out of every bucket.
      For Each tmpDR In TmpTAPaso.Select

        SumaTikets += tmpDR.Total_Documento

        ' clave keeps counting through the invoice loop, so invoice rows get keys that follow the
        ' ticket rows.
        clave = clave + 1

        If FechaPor Then
          FechaAMeter = tmpDR.Fecha_Sistema
        Else
          FechaAMeter = tmpDR.Fecha
        End If

        'cargamos las bases
        BaseExenta = 0
        ' The per-document buckets are cleared for each document, while the Total variables keep
        ' adding up across all tickets and invoices.
        BaseSuperRed = 0
        BaseRed = 0
        BaseGeneral = 0
        ImporteExenta = 0
        ImporteSuperRed = 0
        ImporteRed = 0
        ImporteGeneral = 0
        ' For example, IVA1=21 with Base1=100 and Importe_IVA1=21, and IVA2=10 with Base2=50 and
        ' Importe_IVA2=5, give BaseGeneral 100, ImporteGeneral 21, BaseRed 50 and ImporteRed 5.
        If tmpDR.IVA1 = 0 Then
          ImporteExenta += tmpDR.Importe_IVA1
          BaseExenta += tmpDR.Base1
        End If

        If tmpDR.IVA1 = 4 Then
          ImporteSuperRed += tmpDR.Importe_IVA1
          BaseSuperRed += tmpDR.Base1
        End If

        If tmpDR.IVA1 = 10 Then
          ImporteRed += tmpDR.Importe_IVA1
          BaseRed += tmpDR.Base1
        End If

        If tmpDR.IVA1 = 21 Then
          ImporteGeneral += tmpDR.Importe_IVA1
          BaseGeneral += tmpDR.Base1
        End If

        If tmpDR.IVA2 = 0 Then
          ImporteExenta += tmpDR.Importe_IVA2
          BaseExenta += tmpDR.Base2
        End If

        If tmpDR.IVA2 = 4 Then
          ImporteSuperRed += tmpDR.Importe_IVA2
          BaseSuperRed += tmpDR.Base2
        End If

        If tmpDR.IVA2 = 10 Then
          ImporteRed += tmpDR.Importe_IVA2
          BaseRed += tmpDR.Base2
        End If

        If tmpDR.IVA2 = 21 Then
          ImporteGeneral += tmpDR.Importe_IVA2
          BaseGeneral += tmpDR.Base2
        End If

        If tmpDR.IVA3 = 0 Then
          ImporteExenta += tmpDR.Importe_IVA3
          BaseExenta += tmpDR.Base3
        End If

        If tmpDR.IVA3 = 4 Then
          ImporteSuperRed += tmpDR.Importe_IVA3
          BaseSuperRed += tmpDR.Base3
        End If

        If tmpDR.IVA3 = 10 Then
          ImporteRed += tmpDR.Importe_IVA3
          BaseRed += tmpDR.Base3
        End If

        If tmpDR.IVA3 = 21 Then
          ImporteGeneral += tmpDR.Importe_IVA3
          BaseGeneral += tmpDR.Base3
        End If

        If tmpDR.IVA4 = 0 Then
          ImporteExenta += tmpDR.Importe_IVA4
          BaseExenta += tmpDR.Base4
        End If

        If tmpDR.IVA4 = 4 Then
          ImporteSuperRed += tmpDR.Importe_IVA4
          BaseSuperRed += tmpDR.Base4
        End If

        If tmpDR.IVA4 = 10 Then
          ImporteRed += tmpDR.Importe_IVA4
          BaseRed += tmpDR.Base4
        End If

        If tmpDR.IVA4 = 21 Then
          ImporteGeneral += tmpDR.Importe_IVA4
          BaseGeneral += tmpDR.Base4
        End If

        If tmpDR.IVA5 = 0 Then
          ImporteExenta += tmpDR.Importe_IVA5
          BaseExenta += tmpDR.Base5
        End If

        If tmpDR.IVA5 = 4 Then
          ImporteSuperRed += tmpDR.Importe_IVA5
          BaseSuperRed += tmpDR.Base5
        End If

        If tmpDR.IVA5 = 10 Then
          ImporteRed += tmpDR.Importe_IVA5
          BaseRed += tmpDR.Base5
        End If

        If tmpDR.IVA5 = 21 Then
          ImporteGeneral += tmpDR.Importe_IVA5
          BaseGeneral += tmpDR.Base5
        End If

        'cargamos los totales
        TotalExenta += ImporteExenta
        ' The tax and base of this document are added to the report-wide totals that feed the
        ' summary rows.
        TotalSuperRed += ImporteSuperRed
        TotalRed += ImporteRed
        TotalGeneral += ImporteGeneral

        TotalBaseExenta += BaseExenta
        TotalBaseSuperRed += BaseSuperRed
        TotalBaseRed += BaseRed
        TotalBaseGeneral += BaseGeneral

        'Cargamos el motico
        tmpDs.AddGeneralRow(clave, FechaAMeter, _
                   BaseSuperRed, ImporteSuperRed, BaseRed, _
                     ImporteRed, BaseGeneral, ImporteGeneral, _
                      BaseExenta, ImporteExenta, 0, 0, _
                      0, 0, 0, 0, 0, _
                       tmpDR.CIF_Cliente, _
                       tmpDR.Nombre_Cliente, tmpDR.Numero_Documento, "", "", "", "", "", "", "")


      Next

      'Aqui cerramos la primera tabla y ahora hacemos lo mismo para las facturas
      '----------------------------------------------------------------
      Dim TmpTAFras As New CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraDataTable
      ' The invoice date field is chosen by the same parameter as for tickets.
      If Me.ParametroInt("FechaPor") = 1 Then
        CampoFilterFecha = "Fecha_Factura"
      Else
        CampoFilterFecha = "Fecha_Operacion"
      End If

      ' Invoices are filtered by series and date only, with no terminal or customer condition.
      cadenaDocLin = "FacturasVenta_Cabecera.Serie >= " & Me.ParametroSQL("SerieInicial") & " AND " & _
                  "FacturasVenta_Cabecera.Serie <= " & Me.ParametroSQL("SerieFinal") & " AND " & _
                  "FacturasVenta_Cabecera." & CampoFilterFecha & " >= " & Me.ParametroSQL("FechaInicial") & " AND " & _
                  "FacturasVenta_Cabecera." & CampoFilterFecha & " <= " & Me.ParametroSQL("FechaFinal")

      ' An empty ordering argument is passed, so invoice rows are read in the order Select returns
      ' them.
      Ta.FillMasivo(TmpTAFras, "*", "FacturasVenta_Cabecera", cadenaDocLin, "", False, True, "")

      Dim TmpFra As CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraRow

      For Each TmpFra In TmpTAFras.Select

        SumaTikets += TmpFra.Total_Factura

        ' The invoice label is its series, a hyphen and its number. It fills the same column that
        ' holds Numero_Documento for tickets.
        clave = clave + 1

        If FechaPor Then
          FechaAMeter = TmpFra.Fecha_Factura
        Else
          FechaAMeter = TmpFra.Fecha_Operacion
        End If

        'cargamos las bases
        BaseExenta = 0
        BaseSuperRed = 0
        BaseRed = 0
        BaseGeneral = 0
        ImporteExenta = 0
        ImporteSuperRed = 0
        ImporteRed = 0
        ImporteGeneral = 0

        ' The same 0/4/10/21 split is used as for tickets, here with the Porcen_Iva and Impor_Iva
        ' fields.
        If TmpFra.Porcen_Iva1 = 0 Then
          ImporteExenta += TmpFra.Impor_Iva1
          BaseExenta += TmpFra.Base1
        End If

        If TmpFra.Porcen_Iva1 = 4 Then
          ImporteSuperRed += TmpFra.Impor_Iva1
          BaseSuperRed += TmpFra.Base1
        End If

        If TmpFra.Porcen_Iva1 = 10 Then
          ImporteRed += TmpFra.Impor_Iva1
          BaseRed += TmpFra.Base1
        End If

        If TmpFra.Porcen_Iva1 = 21 Then
          ImporteGeneral += TmpFra.Impor_Iva1
          BaseGeneral += TmpFra.Base1
        End If

        If TmpFra.Porcen_Iva2 = 0 Then
          ImporteExenta += TmpFra.Impor_Iva2
          BaseExenta += TmpFra.Base2
        End If

        If TmpFra.Porcen_Iva2 = 4 Then
          ImporteSuperRed += TmpFra.Impor_Iva2
          BaseSuperRed += TmpFra.Base2
        End If

        If TmpFra.Porcen_Iva2 = 10 Then
          ImporteRed += TmpFra.Impor_Iva2
          BaseRed += TmpFra.Base2
        End If

        If TmpFra.Porcen_Iva2 = 21 Then
          ImporteGeneral += TmpFra.Impor_Iva2
          BaseGeneral += TmpFra.Base2
        End If

        If TmpFra.Porcen_Iva3 = 0 Then
          ImporteExenta += TmpFra.Impor_Iva3
          BaseExenta += TmpFra.Base3
        End If

        If TmpFra.Porcen_Iva3 = 4 Then
          ImporteSuperRed += TmpFra.Impor_Iva3
          BaseSuperRed += TmpFra.Base3
        End If

        If TmpFra.Porcen_Iva3 = 10 Then
          ImporteRed += TmpFra.Impor_Iva3
          BaseRed += TmpFra.Base3
        End If

        If TmpFra.Porcen_Iva3 = 21 Then
          ImporteGeneral += TmpFra.Impor_Iva3
          BaseGeneral += TmpFra.Base3
        End If

        If TmpFra.Porcen_Iva4 = 0 Then
          ImporteExenta += TmpFra.Impor_Iva4
          BaseExenta += TmpFra.Base4
        End If

        If TmpFra.Porcen_Iva4 = 4 Then
          ImporteSuperRed += TmpFra.Impor_Iva4
          BaseSuperRed += TmpFra.Base4
        End If

        If TmpFra.Porcen_Iva4 = 10 Then
          ImporteRed += TmpFra.Impor_Iva4
          BaseRed += TmpFra.Base4
        End If

        If TmpFra.Porcen_Iva4 = 21 Then
          ImporteGeneral += TmpFra.Impor_Iva4
          BaseGeneral += TmpFra.Base4
        End If

        If TmpFra.Porcen_Iva5 = 0 Then
          ImporteExenta += TmpFra.Impor_Iva5
          BaseExenta += TmpFra.Base5
        End If

        If TmpFra.Porcen_Iva5 = 4 Then
          ImporteSuperRed += TmpFra.Impor_Iva5
          BaseSuperRed += TmpFra.Base5
        End If

        If TmpFra.Porcen_Iva5 = 10 Then
          ImporteRed += TmpFra.Impor_Iva5
          BaseRed += TmpFra.Base5
        End If

        If TmpFra.Porcen_Iva5 = 21 Then
          ImporteGeneral += TmpFra.Impor_Iva5
          BaseGeneral += TmpFra.Base5
        End If


        'cargamos los totales
        TotalExenta += ImporteExenta
        TotalSuperRed += ImporteSuperRed
        TotalRed += ImporteRed
        TotalGeneral += ImporteGeneral

        TotalBaseExenta += BaseExenta
        TotalBaseSuperRed += BaseSuperRed
        TotalBaseRed += BaseRed
        TotalBaseGeneral += BaseGeneral


        'Cargamos el motico
        tmpDs.AddGeneralRow(clave, FechaAMeter, _
                 BaseSuperRed, ImporteSuperRed, BaseRed, _
                   ImporteRed, BaseGeneral, ImporteGeneral, _
                    BaseExenta, ImporteExenta, 0, 0, _
                    0, 0, 0, 0, 0, _
                     TmpFra.Nif_Cliente, _
                    TmpFra.Nombre_Fiscal, TmpFra.Serie + "-" + TmpFra.Num_Factura.ToString, "", "", "", "", "", "", "")

      Next

      ' The per-document rows are complete at this point; the summary below uses only the Total
      ' variables.
      tmpDs.AcceptChanges()

      ' 883096 tabla echa con el importe para que lo sume y salga en cabecera del informe distorsionando el resultado
      ' la sacaremos a un subinforme
      Dim dsSumaVentaIVasDepart As New DsInformes.IvaDataTable

      ' The key is restarted so that summary rows are numbered 1, 2 and so on, counting only the
      ' rates that are written.
      clave = 0

      ' A rate gets a summary row only when its total base is not zero, whatever its tax total.
      ' For example, only general and reduced sales give two rows, keyed 1 (rate 10) and 2 (rate
      ' 21).
      If TotalBaseExenta <> 0 Then
        clave = clave + 1
        dsSumaVentaIVasDepart.AddIvaRow(clave, zSQL.FechaMinima(), _
                 0, TotalBaseExenta, TotalExenta, 0, 0, 0, " ", " ", " ", 0)
      End If

      If TotalBaseSuperRed <> 0 Then
        clave = clave + 1
        dsSumaVentaIVasDepart.AddIvaRow(clave, zSQL.FechaMinima(), _
                 4, TotalBaseSuperRed, TotalSuperRed, 0, 0, 0, " ", " ", " ", 0)
      End If

      If TotalBaseRed <> 0 Then
        clave = clave + 1
        dsSumaVentaIVasDepart.AddIvaRow(clave, zSQL.FechaMinima(), _
                 10, TotalBaseRed, TotalRed, 0, 0, 0, " ", " ", " ", 0)

      End If


      If TotalBaseGeneral <> 0 Then
        clave = clave + 1
        dsSumaVentaIVasDepart.AddIvaRow(clave, zSQL.FechaMinima(), _
                  21, TotalBaseGeneral, TotalGeneral, 0, 0, 0, " ", " ", " ", 0)
      End If

      dsSumaVentaIVasDepart.AcceptChanges()

      'MASCARAMOS Terminales--------------------------------------------
      Dim StrTerminal As String
      ' The terminal descriptions and the date-basis flag are set as parameters before the main
      ' table is bound.
      StrTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalInicial"))
      Me.AsignarParametro("DescTermIni", StrTerminal, True)
      StrTerminal = TerminalMaintenanceValidator.ObtenerDescripcionTerminal(Me.ParametroDec("TerminalFinal"))
      Me.AsignarParametro("DescTermFin", StrTerminal, True)
      Me.AsignarParametro("PorFechaFra", FechaPor, True)
      ' The per-document table feeds the main listing, and the per-rate totals go to the
      ' "ResumenIva" sublisting, so they stay out of the main listing's sums.
      EnlazarListado(tmpDs)

      'SubInformes--------------------------------------------------
      EnlazarSublistado("ResumenIva", dsSumaVentaIVasDepart)

    End Sub

  End Class

End Class
