Imports CapaDatos
Imports CapaUtil

Partial Public Class CrcAnalysisReport

    Public Shared Function BuildCrcReport(ByVal terminal As Integer, ByVal fechaInicial As DateTime, ByVal fechaFinal As DateTime) As String
        Dim informe As New System.Text.StringBuilder

        informe.AppendLine("ANÁLISIS CRC")
        informe.AppendLine("-----------------------------------------------")
        If terminal = 0 Then
            informe.AppendLine("Terminal: TODOS")
        Else
            informe.AppendLine("Terminal: " & CStr(terminal))
        End If
        informe.AppendLine("Fecha Inicial: " & fechaInicial.ToShortDateString)
        informe.AppendLine("Fecha Final: " & fechaFinal.ToShortDateString)

        ' All three tables come from blbp, blbq and blbr, each given the same terminal and dates.
        Dim documentos As DsDocumentos.Documentos_CabeceraDataTable = blbp(terminal, fechaInicial, fechaFinal)
        Dim lineasCaja As DsCaja.Caja_LineasDataTable = blbq(terminal, fechaInicial, fechaFinal)
        Dim subLineasCaja As DsCaja.Caja_SubLineasDataTable = blbr(terminal, fechaInicial, fechaFinal)
        Dim ignoradas As Integer
        Dim correctas As Integer
        Dim erroneas As Integer
        Dim totalManipulado As Decimal
        Dim totalNoManipulado As Decimal
        ' Starts at zSQL.FechaMaxima and drops to the earliest date of any row, in any of the
        ' three tables, with a nonzero CRC. If no row has one, the start date keeps that initial
        ' value.
        Dim fechaInicioCrc As DateTime = zSQL.FechaMaxima()

        'FECHA INICIO CÁLCULO CRC
        For Each documento As DsDocumentos.Documentos_CabeceraRow In documentos.Select()
            If documento.CRC <> 0 Then
                If documento.Fecha < fechaInicioCrc Then fechaInicioCrc = documento.Fecha
            End If
        Next
        For Each lineaCaja As DsCaja.Caja_LineasRow In lineasCaja.Select()
            If lineaCaja.CRC <> 0 Then
                If lineaCaja.Fecha < fechaInicioCrc Then fechaInicioCrc = lineaCaja.Fecha
            End If
        Next
        For Each subLinea As DsCaja.Caja_SubLineasRow In subLineasCaja.Select()
            If subLinea.CRC <> 0 Then
                If subLinea.Fecha < fechaInicioCrc Then fechaInicioCrc = subLinea.Fecha
            End If
        Next
        informe.AppendLine("Fecha Inicio CRC: " & fechaInicioCrc.ToShortDateString)
        informe.AppendLine("")

        'CABECERA DE DOCUMENTOS
        informe.AppendLine("CABECERA DE DOCUMENTOS")
        informe.AppendLine("-----------------------------------------------")
        ignoradas = 0 : correctas = 0 : erroneas = 0 : totalManipulado = 0 : totalNoManipulado = 0
        For Each documento As DsDocumentos.Documentos_CabeceraRow In documentos.Select()
            ' With a start date on the 10th, a CRC-0 row dated the 5th is ignored, while a CRC-0
            ' row dated the 12th is checked and counts as an error unless agvh also gives 0; rows
            ' dated on the start day itself are never ignored.
            If documento.CRC = 0 AndAlso documento.Fecha < fechaInicioCrc Then
                ignoradas = ignoradas + 1
            ElseIf (documento.CRC = agvh(documento)) Then
                correctas = correctas + 1
                ' Total_Documento is summed separately for matching and mismatching headers; these
                ' totals appear only in this section.
                totalNoManipulado = totalNoManipulado + documento.Total_Documento
            Else
                erroneas = erroneas + 1
                totalManipulado = totalManipulado + documento.Total_Documento
                ' agvh is called again here to print the value the stored CRC was compared
                ' against.
                informe.AppendLine(String.Format("   ERROR: Tipo={0} Numero={1} Terminal={2} Fecha={3} Total={4}  >> CRC linea={5} <> {6}", documento.Tipo, documento.Numero, documento.Terminal, documento.Fecha.ToShortDateString, zDecimales.bDecPrecio(documento.Total_Documento), documento.CRC, agvh(documento)))
            End If
        Next
        informe.AppendLine(String.Format(">>> Erróneas={0} Ignoradas={1} Correctas={2}  Total_NO_manipulado={3}  Total_Manipulado={4}", erroneas, ignoradas, correctas, zDecimales.bDecPrecio(totalNoManipulado), zDecimales.bDecPrecio(totalManipulado)))
        informe.AppendLine("")

        'LÍNEAS DE CAJA
        informe.AppendLine("LÍNEAS DE CAJA")
        informe.AppendLine("-----------------------------------------------")
        ' Only the three counters are reset here, since the cash sections print no totals.
        ignoradas = 0 : correctas = 0 : erroneas = 0
        For Each lineaCaja As DsCaja.Caja_LineasRow In lineasCaja.Select()
            If lineaCaja.CRC = 0 AndAlso lineaCaja.Fecha < fechaInicioCrc Then
                ignoradas = ignoradas + 1
            ElseIf (lineaCaja.CRC = agvh(lineaCaja)) Then
                correctas = correctas + 1
            Else
                erroneas = erroneas + 1
                informe.AppendLine(String.Format("   ERROR: Terminal={0} Fecha={1} Linea={2} In={3} Out={4}  >> CRC linea={5} <> {6}", lineaCaja.Terminal, lineaCaja.Fecha.ToShortDateString, lineaCaja.Linea, zDecimales.bDecPrecio(lineaCaja.Importe_Entrada), zDecimales.bDecPrecio(lineaCaja.Importe_Salida), lineaCaja.CRC, agvh(lineaCaja)))
            End If
        Next
        informe.AppendLine(String.Format(">>> Erróneas={0} Ignoradas={1} Correctas={2}", erroneas, ignoradas, correctas))
        informe.AppendLine("")

        'SUBLÍNEAS DE CAJA
        informe.AppendLine("SUBLÍNEAS DE CAJA")
        informe.AppendLine("-----------------------------------------------")
        ignoradas = 0 : correctas = 0 : erroneas = 0
        For Each subLinea As DsCaja.Caja_SubLineasRow In subLineasCaja.Select()
            If subLinea.CRC = 0 AndAlso subLinea.Fecha < fechaInicioCrc Then
                ignoradas = ignoradas + 1
            ElseIf (subLinea.CRC = agvh(subLinea)) Then
                correctas = correctas + 1
            Else
                erroneas = erroneas + 1
                informe.AppendLine(String.Format("   ERROR: Terminal={0} Fecha={1} Linea={2} Sublinea={3} Importe={4}  >> CRC linea={5} <> {6}", subLinea.Terminal, subLinea.Fecha.ToShortDateString, subLinea.Linea, subLinea.SubLinea, zDecimales.bDecPrecio(subLinea.Importe), subLinea.CRC, agvh(subLinea)))
            End If
        Next
        informe.AppendLine(String.Format(">>> Erróneas={0} Ignoradas={1} Correctas={2}", erroneas, ignoradas, correctas))

        ' The tables are emptied once the report text holds everything it needs from them.
        documentos.Clear() : lineasCaja.Clear() : subLineasCaja.Clear()
        Return informe.ToString
    End Function
End Class
