' Prints two sales reports. CancellationListing writes cancelled lines straight to the printer
' object, grouped by date, with a subtotal after each date and a legend of type codes at the end.
' SalesListingPrinter2 loads the document headers of one series for a date range, and for one
' shift unless all shifts are asked for. It tags each header with its first payment form and
' builds per-terminal summaries of tax bases by rate and of payments by payment form, then binds
' the headers and both summaries to the report. A summary is emitted each time the terminal
' changes between consecutive header rows, so rows must come grouped by terminal to get one
' summary per terminal.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class SalesReports3


    Partial Public Class CancellationListing
        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the cancellation listing; ImprimirListado reads them ordered by Fecha
        ''' and Hora_Anulacion, whatever order they were stored in.
        ''' </summary>
        Private TablaAnulaciones As New DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable


        ''' <summary>
        ''' Writes header, per-date blocks of cancelled lines with subtotals, and a legend. All
        ''' column widths derive from VTrab.Ancho, so every detail line is exactly the printer
        ''' width.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VTrab As VarTrabajo, ByVal DcConfig As PrintSettings, ByVal Impress As zClsImpresionGeneral)
            Dim Fila As DsAnulacionesAuxiliares.Anulaciones_AuxiliaresRow
            Dim Nombre As String, FechaReal As String
            Dim Terminal As String
            Dim Numero As Integer = 0
            Dim HayQueNumerar As Boolean = False

            ' Listing numbering is enabled only by this SQL parameter; the number itself is
            ' fetched further down, after the time line.
            If ParametroSQL("HayQueNumerar") Then
                HayQueNumerar = True
            End If

            VTrab.Ancho = Convert.ToInt32(DcConfig.Impresora.Ancho_Caracteres)

            ' Floor of 56 characters keeps the description column (width minus 31) at 25 or more,
            ' so the fixed-width columns always fit.
            If VTrab.Ancho < 56 Then VTrab.Ancho = 56
            VTrab.Ralla = New String("-"c, VTrab.Ancho)

            ' The four company lines (name, address, town, tax id) are printed only when a company
            ' name was supplied; each is centred to the full width.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Nombre = zFormatStr.sString(Parametro("ParamNombreEmp"), VTrab.Ancho, zFormatStr.TipoAlineado.Centro)
                Impress.EscribirTexto(Nombre)
                Nombre = zFormatStr.sString(Parametro("ParamDireccionEmp"), VTrab.Ancho, zFormatStr.TipoAlineado.Centro)
                Impress.EscribirTexto(Nombre)
                Nombre = zFormatStr.sString(Parametro("ParamPoblacionEmp"), VTrab.Ancho, zFormatStr.TipoAlineado.Centro)
                Impress.EscribirTexto(Nombre)
                Nombre = zFormatStr.sString(Parametro("ParamNifEmp"), VTrab.Ancho, zFormatStr.TipoAlineado.Centro)
                Impress.EscribirTexto(Nombre)
                Impress.EscribirTexto(" ")
            End If

            Impress.EscribirTexto(TituloListado)
            Impress.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impress.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            Impress.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())
            ' ParametroSQL returns the value already quoted for SQL, hence the comparison with
            ' "'T'" and "'L'". The "G" branch below reads the raw Parametro value instead. Each
            ' option prints its own pair of labels for the terminal range.
            If CStr(ParametroSQL("OpcionListar")) = "'T'" Then
                Impress.EscribirTexto(Traduc(5892) & CType(Parametro("TerminalInicial"), String))
                Impress.EscribirTexto(CType(Parametro("DescTermIni"), String))
                Impress.EscribirTexto(Traduc(5893) & CType(Parametro("TerminalFinal"), String))
                Impress.EscribirTexto(CType(Parametro("DescTermFin"), String))
            End If
            If CStr(ParametroSQL("OpcionListar")) = "'L'" Then
                Impress.EscribirTexto(Traduc(5894) & CType(Parametro("TerminalInicial"), String))
                Impress.EscribirTexto(CType(Parametro("DescTermIni"), String))
                Impress.EscribirTexto(Traduc(5895) & CType(Parametro("TerminalFinal"), String))
                Impress.EscribirTexto(CType(Parametro("DescTermFin"), String))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                Impress.EscribirTexto(Traduc(13613) & CType(Parametro("TerminalInicial"), String))
                Impress.EscribirTexto(CType(Parametro("DescTermIni"), String))
                Impress.EscribirTexto(Traduc(13614) & CType(Parametro("TerminalFinal"), String))
                Impress.EscribirTexto(CType(Parametro("DescTermFin"), String))
            End If

            If MostrarHoraImpresion Then
                Impress.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)
            End If
            If HayQueNumerar Then
                ' The number is requested for the first terminal of the range only, and printed
                ' after its label.
                Numero = TerminalMaintenanceValidator.ObtenerNumeroListado(CType(Parametro("TerminalInicial"), Decimal))
                Impress.EscribirTexto(Traduc(5897) & Numero)
            End If

            Impress.EscribirTexto(VTrab.Ralla)

            ' Fixed columns take 31 characters: hour 5, shift 1, employee 6, amount 8, type 2, two
            ' flags of 1, plus 8 separating spaces. With width 56 the description gets 25
            ' characters, and 5+1+6+25+8+2+1+1+8 = 56.
            Dim VLongitudDesc As Integer = VTrab.Ancho - 31
            Dim VDescripArticulos As String = Traduc(5985)
            ' Pad then cut, so the column heading is exactly VLongitudDesc long whether the
            ' translated text is shorter or longer.
            VDescripArticulos = VDescripArticulos.PadRight(VLongitudDesc, " "c)
            VDescripArticulos = VDescripArticulos.Substring(0, VLongitudDesc)

            Dim Descripcion As String
            Dim Base2 As Decimal = 0
            ' Starts as Nothing so the first row always counts as a date change and opens the
            ' first date block.
            Dim FechaAnterior As DateTime = Nothing

            Dim TipoDesglose As String = ""

            ' Set once any detail line is printed, so a subtotal is written before a new date
            ' header only when a previous block exists, and not at all for an empty table.
            Dim Existe As Boolean = False

            For Each Fila In TablaAnulaciones.Select("", "Fecha,Hora_Anulacion")
                ' On a date change: close the previous date with its subtotal, then print the new
                ' date and column headings and restart the running total.
                If FechaAnterior <> Fila.Fecha Then
                    If Existe Then
                        Impress.EscribirTexto(VTrab.Ralla)
                        Nombre = zFormatStr.sString(Traduc(5899), 20, TipoAlineado.Izquierda)
                        ' Subtotal is right-aligned in 11 characters with 2 decimals, after a
                        ' 20-character left-aligned label.
                        FechaReal = zFormatStr.sDecimal(Base2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
                        Impress.EscribirTexto(Nombre & " " & FechaReal)
                        Impress.EscribirTexto(VTrab.Ralla)
                    End If

                    Nombre = zFormatStr.sFecha(Fila.Fecha, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
                    Impress.EscribirTexto(Traduc(3369) & Nombre)
                    ' Column headings are built from translated words plus the literal flag
                    ' captions, padded with the description heading so they line up with the
                    ' detail columns.
                    Impress.EscribirTexto(Traduc(1375) & "  T   " & Traduc(3531).ToUpper & " " & VDescripArticulos & "    TOTAL TL C D")
                    Impress.EscribirTexto(VTrab.Ralla)
                    FechaAnterior = Fila.Fecha
                    Base2 = 0
                End If
                Nombre = zFormatStr.sFecha(Fila.Hora_Anulacion, zFormatStr.TipoFecha.SoloHoraMin, Nothing, 5, zFormatStr.TipoAlineado.Izquierda)
                FechaReal = zFormatStr.sDecimal(Fila.Turno, zFormatStr.TipoDecimales.Basico, 0, True, False, 1, TipoAlineado.Centro)
                Terminal = zFormatStr.sDecimal(Fila.Empleado_Anulacion, zFormatStr.TipoDecimales.Basico, 0, True, False, 6, TipoAlineado.Derecha)
                Descripcion = zFormatStr.sString(Fila.Descripcion, VLongitudDesc, TipoAlineado.Izquierda)
                Dim ImporteArt As String = zFormatStr.sDecimal(Fila.Total, zFormatStr.TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                ' In restaurant or cafeteria mode the two-letter code combines Tipo_Anulacion (0
                ' gives L, 1 gives T) with Tipo_Comanda (0 gives B, 1 gives M). In the other mode
                ' only Tipo_Comanda 0 gets a letter; Tipo_Comanda 1 prints blanks.
                If AppConfiguration.EsModoRestaurante() OrElse AppConfiguration.EsModoCafeteria() Then
                    If Fila.Tipo_Anulacion = 0 And Fila.Tipo_Comanda = 0 Then
                        TipoDesglose = "LB"
                    End If
                    If Fila.Tipo_Anulacion = 0 And Fila.Tipo_Comanda = 1 Then
                        TipoDesglose = "LM"
                    End If

                    If Fila.Tipo_Anulacion = 1 And Fila.Tipo_Comanda = 0 Then
                        TipoDesglose = "TB"
                    End If
                    If Fila.Tipo_Anulacion = 1 And Fila.Tipo_Comanda = 1 Then
                        TipoDesglose = "TM"
                    End If
                Else
                    If Fila.Tipo_Anulacion = 0 And Fila.Tipo_Comanda = 0 Then
                        TipoDesglose = "L "
                    End If
                    If Fila.Tipo_Anulacion = 0 And Fila.Tipo_Comanda = 1 Then
                        TipoDesglose = "  "
                    End If

                    If Fila.Tipo_Anulacion = 1 And Fila.Tipo_Comanda = 0 Then
                        TipoDesglose = "T "
                    End If
                    If Fila.Tipo_Anulacion = 1 And Fila.Tipo_Comanda = 1 Then
                        TipoDesglose = "  "
                    End If
                End If
                Dim Tipo As String
                ' The code must be formatted here, before TipoDesglose is reused below for the two
                ' S/N flags.
                Tipo = zFormatStr.sString(TipoDesglose, 2, TipoAlineado.Centro)

                Dim attr As String

                ' S/N flag for Enviada_Imp_Aux, centred in one character.
                If Fila.Enviada_Imp_Aux Then
                    TipoDesglose = "S"
                Else
                    TipoDesglose = "N"
                End If
                attr = zFormatStr.sString(TipoDesglose, 1, TipoAlineado.Centro)

                Dim Aux2 As String

                ' Second S/N flag for Comprobante_Emitido, printed as the last column.
                If Fila.Comprobante_Emitido Then
                    TipoDesglose = "S"
                Else
                    TipoDesglose = "N"
                End If
                Aux2 = zFormatStr.sString(TipoDesglose, 1, TipoAlineado.Centro)

                Impress.EscribirTexto(Nombre & " " & FechaReal & " " & Terminal & " " & Descripcion & " " & ImporteArt & " " & Tipo & " " & attr & " " & Aux2)

                ' The subtotal accumulates Importe, while the detail line shows Total.
                Base2 = Base2 + Fila.Importe
                Existe = True
                ' Values 1, 2, 3 and 5 add a descriptive line under the detail line; any other
                ' value adds nothing.
                Dim PosicionLinea As Decimal = Fila.Tipo_Desglose
                Select Case PosicionLinea
                    Case 1
                        Impress.EscribirTexto("Línea de Menú")
                    Case 2
                        Impress.EscribirTexto("Línea de FastFood")
                    Case 3
                        Impress.EscribirTexto("Línea de Suplemento")
                    Case 5
                        Impress.EscribirTexto("Línea de Tratamiento")
                End Select
            Next

            ' Closes the last date block; the loop only writes a subtotal when the date changes,
            ' so the final date needs this.
            If Existe Then
                Impress.EscribirTexto(VTrab.Ralla)
                Nombre = zFormatStr.sString(Traduc(5899), 20, TipoAlineado.Izquierda)
                FechaReal = zFormatStr.sDecimal(Base2, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
                Impress.EscribirTexto(Nombre & " " & FechaReal)
                Impress.EscribirTexto(VTrab.Ralla)
            End If

            Impress.EscribirTexto(" ")
            ' The legend matches the codes printed above: four two-letter codes in restaurant or
            ' cafeteria mode, otherwise only T and L.
            If AppConfiguration.EsModoRestaurante() OrElse AppConfiguration.EsModoCafeteria() Then
                Impress.EscribirTexto("TB = " & Traduc(6644))
                Impress.EscribirTexto("LB = " & Traduc(6645))
                Impress.EscribirTexto("TM = " & Traduc(6648))
                Impress.EscribirTexto("LM = " & Traduc(6650))
            Else
                Impress.EscribirTexto("T = " & Traduc(6652))
                Impress.EscribirTexto("L = " & Traduc(6653))
            End If

            Impress.EscribirTexto(" ")
            Nombre = zFormatStr.sString(Traduc(5900), VTrab.Ancho, TipoAlineado.Centro)
            Impress.EscribirTexto(Nombre)
        End Sub
    End Class

    Partial Public Class SalesListingPrinter2
        Inherits ParameterListing
        ''' <summary>
        ''' Document headers of the selected series; each header row is tagged with its first
        ''' payment form and bound as the main list.
        ''' </summary>
        Private _TablaCabeceras As New DsInformesPuente.DtDocCabe1DataTable
        ''' <summary>
        ''' One row per tax rate per terminal, filled by GenerarDatos and bound as the ResumenIva
        ''' sublist.
        ''' </summary>
        Private _NewTablaGlobalIva As New DsInformes.IvaDataTable
        ''' <summary>
        ''' One row per payment form per terminal, bound as the ResumenFp sublist.
        ''' </summary>
        Private _NewTablaGlobalFp As New DsInformes.FpDataTable
        ''' <summary>
        ''' Series read from the Serie parameter; used in the filter and to look up the series
        ''' description.
        ''' </summary>
        Private m_Serie As String = ""


        ''' <summary>
        ''' Builds the filter, loads headers, payment forms and payment rows, then makes one pass
        ''' over the headers. The pass accumulates tax bases into up to 100 rate slots and emits
        ''' summaries at each terminal change and once more at the end.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim VDocCabe As DsInformesPuente.DtDocCabe1Row
            Dim FilasCabecera As DsFormasDePago.FormasDePagoDataTable
            Dim FpagoFila As DsFormasDePago.FormasDePagoRow
            FilasCabecera = New DsFormasDePago.FormasDePagoDataTable

            Dim TablaFormasPago As DsInformesPuente.DtFormasPagoNuevoDataTable
            TablaFormasPago = New DsInformesPuente.DtFormasPagoNuevoDataTable
            Dim Filat As DsInformesPuente.DtFormasPagoNuevoRow

            m_Serie = ParametroStr("Serie")
            Dim Where As String = ""
            ' The shift filter is left out when the Turno parameter is 'T'. Apostrophes in the
            ' series are doubled so the value stays inside its SQL quotes.
            If CStr(ParametroSQL("Turno")) = "'T'" Then
                Where = "Documentos_Cabecera.Serie = '" & Replace(m_Serie, "'", "''") & "' AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
            Else
                Where = "Documentos_Cabecera.Serie = '" & Replace(m_Serie, "'", "''") & "' AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
            End If

            ' The sort string Terminal,Fecha,Numero is what the terminal-break logic below depends
            ' on.
            Ta.FillMasivo(_TablaCabeceras, "Serie,Numero,Numero_Documento,Mesa,Terminal,Num_Impresiones,Propina,Base1,Base2,Base3,Base4,Base5,IVA1,IVA2,IVA3,IVA4,IVA5,Importe_IVA1,Importe_IVA2,Importe_IVA3,Importe_IVA4,Importe_IVA5,Total_Documento,Fecha,Comensales", "Documentos_Cabecera", Where, "Terminal,Fecha,Numero", False, True, "")
            Ta.FillMasivo(FilasCabecera, "*", "FormasDePago", "", "", False, True, "")

            ' Payment rows are fetched with the same filter, so they cover the same documents as
            ' the headers.
            TablaFormasPago = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(Where)

            Dim VImponibleIva(99) As Decimal   ' tipo de IVA
            Dim VBase(99) As Decimal           ' base imponible
            Dim VBase2(99) As Decimal          ' importe de IVA
            ' Payment-form accumulators are indexed directly by the Forma_Pago code, so codes must
            ' lie between 0 and 99. Code 0 is counted but never emitted, because the emit loops
            ' start at 1.
            Dim VCodigoFpago(99) As Decimal
            Dim VDescripcionTratadaGlobal(99) As String
            Dim VContTipoFpago(99) As Integer
            Dim VImporteTipoFpago(99) As Decimal
            Dim DescripFpago As String = ""
            Dim Contador As Integer = 0

            Dim EsntaEnDoc As Boolean


            For Each VDocCabe In _TablaCabeceras.Select
                EsntaEnDoc = False
                ' Selects the Linea=1 payment row of this header's Serie and Numero. If several
                ' match, the last one wins; with none, the header gets 0.
                Dim VExp1 As String = String.Format("(Serie = {0}) AND (Numero = {1} AND (Linea=1))", zSQL.Cadena(VDocCabe.Serie), VDocCabe.Numero)
                For Each Filat In TablaFormasPago.Select(VExp1)
                    VDocCabe.Primera_FormaPago = Filat.Forma_Pago
                    EsntaEnDoc = True
                Next
                If EsntaEnDoc = False Then
                    VDocCabe.Primera_FormaPago = 0
                End If
            Next
            ' Marks the tagged header rows as unchanged, so the Primera_FormaPago edits are not
            ' left as pending changes on the bound table.
            _TablaCabeceras.AcceptChanges()

            Dim VTerminal As Decimal = 0

            For Each VDocCabe In _TablaCabeceras.Rows
                ' VTerminal starts at 0, so the first row never triggers a flush; later, any
                ' change of terminal closes the previous terminal's summary.
                If (VTerminal <> 0 And VDocCabe.Terminal <> VTerminal) Then

                    ' Only slots with a non-zero base become rows, tagged with the previous
                    ' terminal; the slots are then zeroed for the next terminal.
                    For BoCont As Integer = 0 To 99
                        If VBase(BoCont) <> 0 Then
                            _NewTablaGlobalIva.AddIvaRow(CInt(BoCont), zSQL.FechaMinima, VImponibleIva(BoCont), VBase(BoCont), VBase2(BoCont), 0, 0, 0, NombreImpuesto, " ", " ", VTerminal)
                        End If
                    Next

                    For BoCont As Integer = 0 To 99
                        VImponibleIva(BoCont) = 0
                        VBase(BoCont) = 0
                        VBase2(BoCont) = 0
                    Next

                    ' Tallies all payment rows of the finished terminal: count and total amount
                    ' per payment form code. The description is looked up in the payment form
                    ' table by code, and stays empty when none matches.
                    For Each Filat In TablaFormasPago.Select("Terminal =" & VTerminal)
                        VCodigoFpago(Filat.Forma_Pago) = Filat.Forma_Pago
                        DescripFpago = ""
                        For Each FpagoFila In FilasCabecera.Select("Codigo = '" & Filat.Forma_Pago & "'")
                            DescripFpago = FpagoFila.Descripcion
                        Next
                        VDescripcionTratadaGlobal(Filat.Forma_Pago) = DescripFpago
                        VContTipoFpago(Filat.Forma_Pago) += 1
                        VImporteTipoFpago(Filat.Forma_Pago) += Filat.Importe_Pago
                    Next

                    ' Emits one payment row per used code, then clears codes 1 to 99 for the next
                    ' terminal.
                    For ContFPG2 As Integer = 1 To 99
                        If VCodigoFpago(ContFPG2) > 0 Then
                            _NewTablaGlobalFp.AddFpRow(CInt(ContFPG2), zSQL.FechaMinima, VCodigoFpago(ContFPG2), VImporteTipoFpago(ContFPG2), 0, VContTipoFpago(ContFPG2), 0, 0, VDescripcionTratadaGlobal(ContFPG2), " ", " ", VTerminal)
                        End If
                    Next
                    For ContFPG2 As Integer = 1 To 99
                        VCodigoFpago(ContFPG2) = 0
                        VDescripcionTratadaGlobal(ContFPG2) = ""
                        VContTipoFpago(ContFPG2) = 0
                        VImporteTipoFpago(ContFPG2) = 0
                    Next
                End If

                ' Slot search, repeated for each of the five bases: stop at the first slot whose
                ' rate equals this rate; otherwise each slot holding a base moves the target one
                ' past it. Example: slot 0 holds 21 and slot 1 holds 10. Rate 10 stops at slot 1.
                ' Rate 4 matches nothing, so the target becomes 2, the first free slot. A zero
                ' base is skipped entirely.
                If VDocCabe.Base1 <> 0 Then
                    Contador = 0
                    For BoCont As Integer = 0 To 99
                        If VImponibleIva(BoCont) = VDocCabe.IVA1 Then
                            Contador = BoCont
                            Exit For
                        Else
                            If VBase(BoCont) <> 0 Then
                                Contador = BoCont + 1
                            End If
                        End If
                    Next
                    VImponibleIva(Contador) = VDocCabe.IVA1
                    VBase(Contador) += VDocCabe.Base1
                    VBase2(Contador) += VDocCabe.Importe_IVA1
                End If

                If VDocCabe.Base2 <> 0 Then
                    Contador = 0
                    For BoCont As Integer = 0 To 99
                        If VImponibleIva(BoCont) = VDocCabe.IVA2 Then
                            Contador = BoCont
                            Exit For
                        Else
                            If VBase(BoCont) <> 0 Then
                                Contador = BoCont + 1
                            End If
                        End If
                    Next
                    VImponibleIva(Contador) = VDocCabe.IVA2
                    VBase(Contador) += VDocCabe.Base2
                    VBase2(Contador) += VDocCabe.Importe_IVA2
                End If

                If VDocCabe.Base3 <> 0 Then
                    Contador = 0
                    For BoCont As Integer = 0 To 99
                        If VImponibleIva(BoCont) = VDocCabe.IVA3 Then
                            Contador = BoCont
                            Exit For
                        Else
                            If VBase(BoCont) <> 0 Then
                                Contador = BoCont + 1
                            End If
                        End If
                    Next
                    VImponibleIva(Contador) = VDocCabe.IVA3
                    VBase(Contador) += VDocCabe.Base3
                    VBase2(Contador) += VDocCabe.Importe_IVA3
                End If

                If VDocCabe.Base4 <> 0 Then
                    Contador = 0
                    For BoCont As Integer = 0 To 99
                        If VImponibleIva(BoCont) = VDocCabe.IVA4 Then
                            Contador = BoCont
                            Exit For
                        Else
                            If VBase(BoCont) <> 0 Then
                                Contador = BoCont + 1
                            End If
                        End If
                    Next
                    VImponibleIva(Contador) = VDocCabe.IVA4
                    VBase(Contador) += VDocCabe.Base4
                    VBase2(Contador) += VDocCabe.Importe_IVA4
                End If

                If VDocCabe.Base5 <> 0 Then
                    Contador = 0
                    For BoCont As Integer = 0 To 99
                        If VImponibleIva(BoCont) = VDocCabe.IVA5 Then
                            Contador = BoCont
                            Exit For
                        Else
                            If VBase(BoCont) <> 0 Then
                                Contador = BoCont + 1
                            End If
                        End If
                    Next
                    VImponibleIva(Contador) = VDocCabe.IVA5
                    VBase(Contador) += VDocCabe.Base5
                    VBase2(Contador) += VDocCabe.Importe_IVA5
                End If
                ' Remembered after the bases are added, so the next row can detect a terminal
                ' change.
                VTerminal = VDocCabe.Terminal
            Next

            ' Final flush for the last terminal seen, which the in-loop break never reaches. With
            ' no headers VTerminal is still 0, and the IVA loop adds nothing.
            For BoCont As Integer = 0 To 99
                If VBase(BoCont) <> 0 Then
                    _NewTablaGlobalIva.AddIvaRow(CInt(BoCont), zSQL.FechaMinima, VImponibleIva(BoCont), VBase(BoCont), VBase2(BoCont), 0, 0, 0, NombreImpuesto, " ", " ", VTerminal)
                End If
            Next

            ' Same tally as at a terminal break, for the last terminal; the arrays were cleared at
            ' the previous break.
            For Each Filat In TablaFormasPago.Select("Terminal =" & VTerminal)
                VCodigoFpago(Filat.Forma_Pago) = Filat.Forma_Pago
                DescripFpago = ""
                For Each FpagoFila In FilasCabecera.Select("Codigo = '" & Filat.Forma_Pago & "'")
                    DescripFpago = FpagoFila.Descripcion
                Next
                VDescripcionTratadaGlobal(Filat.Forma_Pago) = DescripFpago
                VContTipoFpago(Filat.Forma_Pago) += 1
                VImporteTipoFpago(Filat.Forma_Pago) += Filat.Importe_Pago
            Next

            For ContFPG2 As Integer = 1 To 99
                If VCodigoFpago(ContFPG2) > 0 Then
                    _NewTablaGlobalFp.AddFpRow(CInt(ContFPG2), zSQL.FechaMinima, VCodigoFpago(ContFPG2), VImporteTipoFpago(ContFPG2), 0, VContTipoFpago(ContFPG2), 0, 0, VDescripcionTratadaGlobal(ContFPG2), " ", " ", VTerminal)
                End If
            Next

            Dim VDescrip4 As String
            ' The series description is passed as a report parameter, and the headers and both
            ' summary tables are then bound under the sublist names ResumenIva and ResumenFp.
            VDescrip4 = FiscalRegistry.DescripcionSerie(m_Serie)

            AsignarParametro("DescSerie", VDescrip4, True)

            EnlazarListado(_TablaCabeceras)
            EnlazarSublistado("ResumenIva", _NewTablaGlobalIva)
            EnlazarSublistado("ResumenFp", _NewTablaGlobalFp)

        End Sub

    End Class

End Class
