' Reads document lines for a date, shift and terminal selection, merges them per PLU and
' product/service type, and prints them as a fixed-width listing. GenerarDatos builds a filter
' string from the parameters and fills DtProductosServicios through Ta.FillMasivo with grouped
' sums. It then folds those rows into DtGeneralProductos and passes that table to EnlazarListado.
' ImprimirListado later reads the same DtGeneralProductos. It prints the shared header block, one
' section per folded type, and unit and amount totals. The two methods share state only through
' that field, so the printed lines reflect whatever GenerarDatos has merged into it.
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports CapaUtil.zClsListado
Imports CapaDatosProcesos.DsInformes
Imports CapaDatosProcesos.DsInformesDos
Imports Traducs.Traducs

Partial Public Class SalesReports3

    Public Class ProductSalesListing : Inherits ParameterListing
        ''' <summary>
        ''' Receives the grouped lines from FillMasivo: one row per combination of PLU,
        ''' Producto_Servicio, Descripcion and Iva_Incluido.
        ''' </summary>
        Private DtProductosServicios As New DsInformesDos.DtProductosServiciosDataTable
        ''' <summary>
        ''' Merged result filled by GenerarDatos and printed by ImprimirListado; GenerarDatos never
        ''' clears it, so its rows persist for the life of the instance.
        ''' </summary>
        Private DtGeneralProductos As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Filter first, then the grouped read, then the merge loop, then EnlazarListado on the
        ''' merged table.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim DrProductos() As GeneralRow

            Dim ConIva As Boolean

            ' ConIva decides which amount is summed later: Total_Real_Linea for lines flagged
            ' Iva_Incluido when ConIva is set, Total_Con_Rec_Dto otherwise.
            If ParametroSQL("IvaIncluido") Then
                ConIva = True
            Else
                ConIva = False
            End If

            Dim cn As String = ""

            ' Every filter keeps Producto_Servicio > 0, Tipo <> 4 and the date range; a Turno of
            ' 'T' leaves the shift unfiltered, any other value adds Turno = that value. For an
            ' OpcionListar outside 'T', 'L' and 'G', cn stays empty.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    cn = "Producto_Servicio > 0 AND Tipo <> 4 AND " &
                     "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                     "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                     "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                     "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    cn = "Producto_Servicio > 0 AND Tipo <> 4 AND " &
                     "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                     "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                     "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                     "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                     "Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim sTs As String
                ' In this mode the terminal condition is the text returned by
                ' FiltroLocalesTerminales for the terminal range, not a plain Terminal range.
                sTs = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                ' An empty list "()" is replaced by Terminal = 0; the concatenation puts no space
                ' around sTs, so the fragment must carry its own leading and trailing spaces, as
                ' this fallback does.
                If sTs.Trim = "()" Then sTs = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    cn = "Producto_Servicio > 0 AND Tipo <> 4 AND" & sTs &
                     "AND " &
                     "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                     "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    cn = "Producto_Servicio > 0 AND Tipo <> 4 AND" & sTs &
                     "AND " &
                     "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                     "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                     "Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then

                Dim sTs As String
                ' Same shape as the 'L' case, with the condition built by
                ' ObtenerFiltroGrupoTerminales and the same "()" fallback.
                sTs = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

                If sTs.Trim = "()" Then sTs = " (Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    cn = "Producto_Servicio > 0 AND Tipo <> 4 AND" & sTs &
                     "AND " &
                     "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                     "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    cn = "Producto_Servicio > 0 AND Tipo <> 4 AND" & sTs &
                     "AND " &
                     "Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                     "Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                     "Turno = " & ParametroSQL("Turno")
                End If
            End If

            Dim Campos As String = ""
            Dim Tablas As String = ""

            ' Units and both amounts are summed per group; because Descripcion and Iva_Incluido
            ' are part of the grouping, one PLU can come back in several rows that the loop below
            ' merges.
            Campos = "Documentos_Lineas.PLU, Documentos_Lineas.Producto_Servicio, Documentos_Lineas.Iva_Incluido, " &
                    "SUM(Documentos_Lineas.Unidades) AS Unidades, SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea," &
                    "Documentos_Lineas.Descripcion, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"
            Tablas = "Documentos_Lineas"

            Dim Campos_Group_by As String
            Campos_Group_by = "Documentos_Lineas.PLU, Documentos_Lineas.Producto_Servicio," &
                              "Documentos_Lineas.Descripcion, Documentos_Lineas.Iva_Incluido"

            ' Rows come back ordered by Producto_Servicio and then PLU.
            Ta.FillMasivo(DtProductosServicios, Campos, Tablas, cn, "Producto_Servicio,PLU", False, True, Campos_Group_by)

            Dim PLU As Decimal
            Dim Bc As Decimal
            Dim Ctd As Decimal
            Dim PLUConTotal As Integer = 0
            PLU = 0

            Dim DrProductosServicios As CapaDatosProcesos.DsInformesDos.DtProductosServiciosRow
            Dim VarProdServ As Integer
            Dim VarProdServ_Ins As Integer

            For Each DrProductosServicios In DtProductosServicios

                PLU = DrProductosServicios.PLU
                ' Types 3 and 4 fold into 1 and 2, so their lines merge into the same row; e.g.
                ' PLU 10 with 2 units as type 1 and 1 unit as type 3 ends as one row with
                ' Numerico2 = 3.
                VarProdServ = CInt(DrProductosServicios.Producto_Servicio)
                VarProdServ_Ins = VarProdServ
                If VarProdServ = 3 Then VarProdServ_Ins = 1
                If VarProdServ = 4 Then VarProdServ_Ins = 2

                ' Finds an already merged row by PLU in Numerico1 and folded type in NumericoInt1;
                ' only the first match is updated.
                DrProductos = DirectCast(DtGeneralProductos.Select("Numerico1 = " & PLU & " AND NumericoInt1 = " & VarProdServ_Ins), GeneralRow())

                If DrProductos.GetUpperBound(0) >= 0 Then
                    ' Merging adds units onto Numerico2 and the chosen amount onto Numerico3; the
                    ' description stays the one from the first row seen for that key.
                    Ctd = DrProductos(0).Numerico2 + DrProductosServicios.Unidades

                    If ConIva And DrProductosServicios.Iva_Incluido Then
                        Bc = DrProductosServicios.Total_Real_Linea
                    Else
                        Bc = DrProductosServicios.Total_Con_Rec_Dto
                    End If

                    Bc = DrProductos(0).Numerico3 + Bc

                    DrProductos(0).Numerico2 = Ctd
                    DrProductos(0).Numerico3 = Bc
                Else

                    ' PLUConTotal counts new merged rows and is passed as the row's first value,
                    ' numbering them 1, 2, 3 in creation order.
                    PLUConTotal += 1

                    If ConIva And DrProductosServicios.Iva_Incluido Then
                        Bc = DrProductosServicios.Total_Real_Linea
                    Else
                        Bc = DrProductosServicios.Total_Con_Rec_Dto
                    End If

                    VarProdServ_Ins = VarProdServ
                    If VarProdServ = 3 Then VarProdServ_Ins = 1
                    If VarProdServ = 4 Then VarProdServ_Ins = 2

                    ' Only PLU, units, amount, folded type and description carry data; the other
                    ' numeric fields are zero, the strings are blank and the date is
                    ' zSQL.FechaMinima.
                    DtGeneralProductos.AddGeneralRow(New Decimal(PLUConTotal), zSQL.FechaMinima, PLU, DrProductosServicios.Unidades, Bc, 0, 0, 0, 0, 0, 0, 0, VarProdServ_Ins, 0, 0, 0, 0, DrProductosServicios.Descripcion, "", " ", " ", " ", " ", " ", " ", " ", " ")

                End If

            Next

            ' Called once, after all rows are merged.
            EnlazarListado(DtGeneralProductos)

        End Sub


        ''' <summary>
        ''' Header block matches ConsumptionsReport; the body is grouped by folded type with a title
        ''' per group, followed by unit and amount totals.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal VarTrabajo As VarTrabajo, ByVal InformesConfig As PrintSettings, ByVal ImpresionGeneral As zClsImpresionGeneral)

            Dim DrGeneral As GeneralRow
            Dim Carac, Cadena, Cadena2, Cadena3 As String
            Dim Ctd As Integer = 0
            Dim HayQueNumerar As Boolean = False

            If ParametroSQL("HayQueNumerar") Then HayQueNumerar = True

            VarTrabajo.Ancho = InformesConfig.Impresora.Ancho_Caracteres
            ' Clamped to 56 so RaLin is at least 29.
            If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56
            VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                Carac = sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                Carac = sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                Carac = sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                Carac = sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
                ImpresionGeneral.EscribirTexto(Carac)
                ImpresionGeneral.EscribirTexto(" ")
            End If

            ImpresionGeneral.EscribirTexto(TituloListado)
            ImpresionGeneral.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            ImpresionGeneral.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            ImpresionGeneral.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

            ' 'T' and 'L' are compared in quoted ParametroSQL form, 'G' in raw Parametro form.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ImpresionGeneral.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                ImpresionGeneral.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                ImpresionGeneral.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermIni"))
                ImpresionGeneral.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                ImpresionGeneral.EscribirTexto(Parametro("DescTermFin"))
            End If

            If MostrarHoraImpresion Then
                ImpresionGeneral.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)
            End If

            If HayQueNumerar Then
                Ctd = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                ImpresionGeneral.EscribirTexto(Traduc(5897) & CStr(Ctd))
            End If

            ' Líneas
            Dim RaLin As Integer
            RaLin = VarTrabajo.Ancho - 27

            If CodigoODescripcion = 1 Then
                Cadena = Traduc(3428).ToUpper
            Else
                Cadena = Traduc(5985).ToUpper
            End If
            ' PadRight then Substring fixes the title at exactly RaLin characters without risk of
            ' an out-of-range cut.
            Cadena = Cadena.PadRight(RaLin, " "c)
            Cadena = Cadena.Substring(0, RaLin)
            ImpresionGeneral.EscribirTexto(Cadena & "    " & Traduc(3529).ToUpper & "   " & Traduc(3370).ToUpper)
            ' Líneas
            Dim TotalUds As Decimal = 0
            Dim TotalBase As Decimal = 0
            Cadena = ""
            Dim VarProducto_Servicio As Decimal
            VarProducto_Servicio = 0
            ' Sorting by NumericoInt1 then Numerico1 keeps each folded type together, so a section
            ' header prints once per type; VarProducto_Servicio starts at 0 to force a header
            ' before the first row.
            For Each DrGeneral In DtGeneralProductos.Select("", "NumericoInt1,Numerico1")
                ' Cadenas

                If VarProducto_Servicio = 0 Or DrGeneral.NumericoInt1 <> VarProducto_Servicio Then
                    ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
                    ' Folded type 1 gets one section title; every other type, including 2, gets
                    ' the second.
                    If DrGeneral.NumericoInt1 = 1 Then
                        Cadena = sString(Traduc(2514).ToUpper, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Izquierda)
                    Else
                        Cadena = sString(Traduc(2515).ToUpper, VarTrabajo.Ancho, zFormatStr.TipoAlineado.Izquierda)
                    End If
                    ImpresionGeneral.EscribirTexto(Cadena)
                    ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
                End If
                VarProducto_Servicio = DrGeneral.NumericoInt1
                If CodigoODescripcion = 1 Then
                    Cadena = sDecimal(DrGeneral.Numerico1, zFormatStr.TipoDecimales.Basico, 0, True, False, RaLin, zFormatStr.TipoAlineado.Izquierda)
                End If
                If CodigoODescripcion = 2 Then
                    Cadena = sString(DrGeneral.Cadena1, RaLin, zFormatStr.TipoAlineado.Izquierda)
                End If
                ' Data lines are RaLin + 1 + 8 + 1 + 9 = Ancho − 8 characters, e.g. 48 at the
                ' minimum width of 56.
                Cadena2 = sDecimal(DrGeneral.Numerico2, zFormatStr.TipoDecimales.Basico, 3, True, False, 8, zFormatStr.TipoAlineado.Derecha)
                Cadena3 = sDecimal(DrGeneral.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
                ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2 & " " & Cadena3)
                ' Totals span both sections and add unrounded values.
                TotalUds += DrGeneral.Numerico2
                TotalBase += DrGeneral.Numerico3
            Next
            ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
            ' Each total line is a 20-character label, a space and an 11-character figure.
            Cadena = sString(Traduc(5986), 20, zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = sDecimal(TotalUds, zFormatStr.TipoDecimales.Basico, 3, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2)
            Cadena = sString(Traduc(5899), 20, zFormatStr.TipoAlineado.Izquierda)
            Cadena2 = sDecimal(TotalBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
            ImpresionGeneral.EscribirTexto(Cadena & " " & Cadena2)

            ImpresionGeneral.EscribirTexto(VarTrabajo.Ralla)
            Cadena = sString(Traduc(5900), VarTrabajo.Ancho, zFormatStr.TipoAlineado.Centro)
            ImpresionGeneral.EscribirTexto(Cadena)

        End Sub


    End Class
End Class
