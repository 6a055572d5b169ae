' Builds the data for a substitute-invoice report from six range parameters: dates, series and
' customers. It fetches summary rows through SubstituteInvoiceQuery, groups their bases and VAT by
' rate into an Iva table, and expands each substituted document's five base/rate/amount column
' sets into a detail table. The main table and the two sub-tables are bound only at the end, after
' all three are filled.
Imports CapaDatos
Imports CapaUtil
Imports CapaDatosProcesos.DsListados

Public Class ReportDefinitions
  ' Informe de facturas sustitutivas

#Region "FacturasSustitutivas"

  ''' <summary>
  ''' Informe de facturas sustitutivas
  ''' </summary>
  Public Class FacturasSustitutivasReport
    Inherits ReportBase

    ''' <summary>
    ''' Reads the parameters, then builds three tables in order: the summary rows, the per-rate
    ''' totals derived from them, and the detail lines from a separate joined query.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()
      'Declaracion de tablas de datos y de parametros
      Dim DtDatos As New DtFraSustitutivasDataTable
      Dim DtDetalle As New DtFraSustitutivasDetalleDataTable

      ' The same six ranges go to the summary query here and are rebuilt as SQL text for the
      ' detail filter further down.
      Dim Fecha_inicial As Date = ParametroDate("FechaInicial")
      Dim Fecha_final As Date = ParametroDate("FechaFinal")
      Dim Serie_inicial As String = ParametroStr("SerieInicial")
      Dim Serie_final As String = ParametroStr("SerieFinal")
      Dim Cliente_inicial As Decimal = ParametroDec("ClienteInicial")
      Dim Cliente_final As Decimal = ParametroDec("ClienteFinal")

      'Se envian como parametros las fechas y series inicial y final
      DtDatos = SubstituteInvoiceQuery.Detalle_Facturas_Sustitutivas(Fecha_inicial, Fecha_final, Serie_inicial, Serie_final, _
                                                 Cliente_inicial, Cliente_final)

      'Detalle de Ivas
      Dim DtIva As New DsInformes.IvaDataTable
      Dim FilaDatos As DtFraSustitutivasRow

      'variables para el calculo de las bases e iva
      Dim bases_iva(99) As Decimal
      ' These are parallel slot arrays indexed 0 to 99, so up to 100 distinct rates can be held.
      ' Slot k holds the rate, its summed base and its summed VAT.
      Dim bases(99) As Decimal
      Dim ivas(99) As Decimal

      Dim contador_iva As New Integer
      contador_iva = 0

      Dim i1 As New Integer
      For Each FilaDatos In DtDatos.Select("", "")
        'BUSCAR TIPO DE IVA
        If FilaDatos.Base <> 0 Then

          ' This finds the slot for the row's rate: an earlier slot holding the same rate,
          ' otherwise the slot just past the last one with a nonzero base. For example, rows at
          ' 21, 10 and 21 go to slots 0, 1 and 0.
          i1 = 0
          For IT1 As Integer = 0 To 99
            If bases_iva(IT1) = FilaDatos.PorcenIVA Then
              i1 = IT1
              Exit For
            End If
            If bases(IT1) <> 0 Then
              i1 = IT1 + 1
            End If
          Next

          ' Writing the rate again is harmless for an existing slot. For a new slot it records the
          ' rate before the totals are added.
          bases_iva(i1) = FilaDatos.PorcenIVA

          'bases
          bases(i1) += FilaDatos.Base
          'ivas
          ivas(i1) += FilaDatos.IVA

        End If
      Next

      '-> Por cada acumulado
      For i2 As Integer = 0 To 99 Step 1
        ' Only slots with a nonzero summed base become Iva rows. contador_iva numbers those rows
        ' 1, 2 and so on, in slot order.
        If bases(i2) <> 0 Then
          contador_iva += 1
          DtIva.AddIva(contador_iva, zSQL.FechaMinima(), bases_iva(i2), bases(i2), ivas(i2), 0, 0, 0, " ", " ", " ", 0D)
        End If
      Next i2

      '************************************************

      Dim tablaDatos As New zTableAdapter
      ' This table receives the raw joined rows. It joins each substitute-invoice header to its
      ' lines, and each line to the substituted document's header through its series and number.
      Dim dtProceso As New DataTable

      'Se ejecuta la consulta para seleccionar los datos necesarios
      'para la obtencion de las facturas sustitutivas
      Dim fields As String = "dbo.FacturasSustitutivas_Lineas.Serie, dbo.FacturasSustitutivas_Lineas.Numero, dbo.FacturasSustitutivas_Lineas.Serie_FacturaSustituida, dbo.FacturasSustitutivas_Lineas.Numero_FacturaSustituida, dbo.FacturasSustitutivas_Lineas.Fecha, dbo.Documentos_Cabecera.Base1, dbo.Documentos_Cabecera.Base2, dbo.Documentos_Cabecera.Base3, dbo.Documentos_Cabecera.Base4, dbo.Documentos_Cabecera.Base5, dbo.Documentos_Cabecera.IVA1, dbo.Documentos_Cabecera.IVA2, dbo.Documentos_Cabecera.IVA3, dbo.Documentos_Cabecera.IVA4, dbo.Documentos_Cabecera.IVA5, dbo.Documentos_Cabecera.Importe_IVA1, dbo.Documentos_Cabecera.Importe_IVA2, dbo.Documentos_Cabecera.Importe_IVA3, dbo.Documentos_Cabecera.Importe_IVA4, dbo.Documentos_Cabecera.Importe_IVA5, dbo.Documentos_Cabecera.Numero_Documento"
      Dim tables As String = "dbo.FacturasSustitutivas_Cabecera INNER JOIN dbo.FacturasSustitutivas_Lineas ON dbo.FacturasSustitutivas_Cabecera.Serie = dbo.FacturasSustitutivas_Lineas.Serie AND dbo.FacturasSustitutivas_Cabecera.Numero = dbo.FacturasSustitutivas_Lineas.Numero INNER JOIN dbo.Documentos_Cabecera ON dbo.FacturasSustitutivas_Lineas.Serie_FacturaSustituida = dbo.Documentos_Cabecera.Serie AND dbo.FacturasSustitutivas_Lineas.Numero_FacturaSustituida = dbo.Documentos_Cabecera.Numero"
      ' Dates and customer codes are inserted through ParametroSQL. Series values are wrapped in
      ' quotes, and any single quote inside them is doubled so the value stays one literal.
      Dim filter As String = "(dbo.FacturasSustitutivas_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & _
                             " AND dbo.FacturasSustitutivas_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & ") AND (dbo.FacturasSustitutivas_Cabecera.Codigo_Cliente >= " & ParametroSQL("ClienteInicial") & " AND dbo.FacturasSustitutivas_Cabecera.Codigo_Cliente <= " & ParametroSQL("ClienteFinal") & ") AND (dbo.FacturasSustitutivas_Cabecera.Serie >= '" & Replace(ParametroStr("SerieInicial"), "'", "''") & "' AND dbo.FacturasSustitutivas_Cabecera.Serie <= '" & Replace(ParametroStr("SerieFinal"), "'", "''") & "')"

      ' The rows come back ordered by the substituted document's number, which sets the order of
      ' the detail lines added below.
      tablaDatos.Fill(dtProceso, fields, tables, filter, "dbo.Documentos_Cabecera.Numero_Documento", True, True, "")

      'Se exploran los datos obtenidos para poder calcular el porcentaje
      'de IVA, la base de la cuota y el importe del Iva de cada una de
      'de las facturas sustitutivas
      Dim dr As DataRow
      ' n is one running line number across all rows and all five slots. It starts at 0, so the
      ' first detail line gets 1.
      Dim n As Decimal
      ' Each joined row yields one detail line per slot 1 to 5 in which either the rate or the
      ' base is nonzero. For example, a row with only slots 1 and 3 filled adds two lines,
      ' numbered n+1 and n+2.
      For Each dr In dtProceso.Select
        'BUSCAR TIPO DE IVA
        If CType(dr.Item("IVA1"), Decimal) <> 0 OrElse CType(dr.Item("Base1"), Decimal) <> 0 Then
          n = n + 1
          DtDetalle.AddFacturasRealizada( _
          CType(dr.Item("Numero_Documento"), String), _
          CType(dr.Item("Fecha"), Date), _
          CType(dr.Item("Base1"), Decimal), _
          CType(dr.Item("IVA1"), Decimal), _
          CType(dr.Item("Importe_IVA1"), Decimal), 0, n, CType(dr.Item("Serie"), String), CType(dr.Item("Numero"), Decimal))
        End If

        ' This is the same rule applied to slot 2. Each block differs only in the column suffix.
        If CType(dr.Item("IVA2"), Decimal) <> 0 OrElse CType(dr.Item("Base2"), Decimal) <> 0 Then
          n = n + 1
          DtDetalle.AddFacturasRealizada( _
          CType(dr.Item("Numero_Documento"), String), _
          CType(dr.Item("Fecha"), Date), _
          CType(dr.Item("Base2"), Decimal), _
          CType(dr.Item("IVA2"), Decimal), _
          CType(dr.Item("Importe_IVA2"), Decimal), 0, n, CType(dr.Item("Serie"), String), CType(dr.Item("Numero"), Decimal))
        End If

        If CType(dr.Item("IVA3"), Decimal) <> 0 OrElse CType(dr.Item("Base3"), Decimal) <> 0 Then
          n = n + 1
          DtDetalle.AddFacturasRealizada( _
          CType(dr.Item("Numero_Documento"), String), _
          CType(dr.Item("Fecha"), Date), _
          CType(dr.Item("Base3"), Decimal), _
          CType(dr.Item("IVA3"), Decimal), _
          CType(dr.Item("Importe_IVA3"), Decimal), 0, n, CType(dr.Item("Serie"), String), CType(dr.Item("Numero"), Decimal))
        End If

        If CType(dr.Item("IVA4"), Decimal) <> 0 OrElse CType(dr.Item("Base4"), Decimal) <> 0 Then
          n = n + 1
          DtDetalle.AddFacturasRealizada( _
          CType(dr.Item("Numero_Documento"), String), _
          CType(dr.Item("Fecha"), Date), _
          CType(dr.Item("Base4"), Decimal), _
          CType(dr.Item("IVA4"), Decimal), _
          CType(dr.Item("Importe_IVA4"), Decimal), 0, n, CType(dr.Item("Serie"), String), CType(dr.Item("Numero"), Decimal))
        End If


        ' Slot 5 is the last one. These five blocks are the only place the Base/IVA/Importe_IVA
        ' columns are read.
        If CType(dr.Item("IVA5"), Decimal) <> 0 OrElse CType(dr.Item("Base5"), Decimal) <> 0 Then
          n = n + 1
          DtDetalle.AddFacturasRealizada( _
          CType(dr.Item("Numero_Documento"), String), _
          CType(dr.Item("Fecha"), Date), _
          CType(dr.Item("Base5"), Decimal), _
          CType(dr.Item("IVA5"), Decimal), _
          CType(dr.Item("Importe_IVA5"), Decimal), 0, n, CType(dr.Item("Serie"), String), CType(dr.Item("Numero"), Decimal))
        End If
      Next

      ' This marks every added detail row as unchanged before the table is handed to the report.
      DtDetalle.AcceptChanges()

      ' The summary rows are the main data source. The Iva totals and the detail lines are
      ' attached as sub-reports under the literal names DtIva and DtDetalle.
      EnlazarListado(DtDatos)
      EnlazarSublistado("DtIva", DtIva)
      EnlazarSublistado("DtDetalle", DtDetalle)
    End Sub

  End Class

#End Region

End Class
