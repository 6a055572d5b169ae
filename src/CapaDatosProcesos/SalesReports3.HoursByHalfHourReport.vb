' Builds and prints a report of diner counts and document counts grouped by the half-hour in which
' each document was opened. GenerarDatos turns the report parameters into a WHERE clause and runs
' one grouped query over Documentos_Cabecera. It folds the returned rows into the DeparPlus_dt
' field, keyed by slot, and binds that table. ImprimirListado later reads the same field to write
' a fixed-width ticket with one line per slot plus totals, so on a given instance it only has rows
' after GenerarDatos has run. With Option Strict Off, parameter values such as ConFiltro and
' HayQueNumerar convert implicitly to Boolean.
Option Strict Off
Option Explicit On
Imports CapaUtil.zFormatStr
Imports System.Drawing.Printing
Imports CapaDatosProcesos.DsInformes
Imports CapaUtil
Imports CapaRecursos
Imports Traducs.Traducs


Partial Public Class SalesReports3

    Public Class HoursByHalfHourReport
        Inherits ParameterListing
        ''' <summary>
        ''' Shared by both overrides and holding one row per half-hour slot. GenerarDatos adds to it
        ''' without clearing it, so a second call on the same instance merges its counts into the
        ''' slots already present.
        ''' </summary>
        Private DeparPlus_dt As New DsInformes.DeparPlusDataTable

        ''' <summary>
        ''' Composes the filter in IntervaloHora step by step (terminal mode, optional shift,
        ''' optional salon or home-service condition), fetches grouped totals, then copies them into
        ''' DeparPlus_dt and publishes the filter description as DescParam.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim Dr1() As DeparPlusRow
            Dim dtCabeceras As New DtHorasDataTable
            Dim drCabeceras As DtHorasRow
            Dim ConFiltro As Boolean
            Dim Campos As String
            Dim Tablas As String
            Dim Grupos As String
            Dim cIntervaloHora As String
            Dim IntervaloHora As String
            Dim nNumeroFila As Integer
            Dim nHora As Integer
            Dim nMinutos As Integer
            Dim cDescripcionFiltrada As String

            ConFiltro = ParametroSQL("ConFiltro")

            IntervaloHora = ""
            ' ParametroSQL returns values already quoted, hence the comparison with "'T'". Turno
            ' equal to 'T' adds no shift condition. Any other value appends "Turno = " with it. If
            ' OpcionListar matches none of 'T', 'L' or 'G', IntervaloHora stays empty.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    IntervaloHora = "Tipo <> 4 AND" & " Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    IntervaloHora = "Tipo <> 4 AND" & " Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' The helper turns the terminal range into a terminal condition. A bare "()" is
                ' replaced by " (Terminal = 0) ", whose own leading and trailing spaces are needed
                ' because the literals on each side of it carry none.
                Dim NumeroTer As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If NumeroTer.Trim = "()" Then
                    NumeroTer = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    IntervaloHora = "Tipo <> 4 AND" & NumeroTer & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    IntervaloHora = "Tipo <> 4 AND" & NumeroTer & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Same pattern as the 'L' branch, but the terminal condition comes from the group
                ' helper.
                Dim NumeroTer As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")
                If NumeroTer.Trim = "()" Then
                    NumeroTer = " (Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    IntervaloHora = "Tipo <> 4 AND" & NumeroTer & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    IntervaloHora = "Tipo <> 4 AND" & NumeroTer & "AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 keeps Salon 0 without home service, 2 keeps a salon range without
            ' home service, and 3 keeps Salon 0 with home service. Any other value adds nothing.
            If ConFiltro = True Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    IntervaloHora &= " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    IntervaloHora &= " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    IntervaloHora &= " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            ' The integer division snaps minutes to a slot start, for example 47/30 = 1 gives 30
            ' and 12/30 = 0 gives 0. Total_Documento actually holds the sum of Comensales and
            ' Operaciones the number of documents.
            Campos = "datepart(hour,Documentos_Cabecera.Hora_Apertura) as Hora, (datepart(Minute,Documentos_Cabecera.Hora_Apertura)/30)*30 as Minutos, " & _
                      "SUM(Documentos_Cabecera.Comensales) AS Total_Documento, count(Documentos_Cabecera.Numero_Documento) as Operaciones"

            Tablas = "Documentos_Cabecera"
            Grupos = "datepart(hour,Documentos_Cabecera.Hora_Apertura), (datepart(Minute,Documentos_Cabecera.Hora_Apertura)/30)*30"
            ' Because Grupos repeats the hour and slot expressions, the result has one row per
            ' hour and half-hour pair.
            Me.Ta.FillMasivo(dtCabeceras, Campos, Tablas, IntervaloHora, "Hora", False, True, Grupos)

            cIntervaloHora = ""
            nNumeroFila = 0
            Dim nContComensales As Integer = 0
            Dim nTotalComensales As Decimal = 0

            For Each drCabeceras In dtCabeceras
                nHora = drCabeceras.Hora

                nMinutos = drCabeceras.Minutos
                ' Minutos is always 0 or 30 here, so the two tests yield a key such as "930" and a
                ' printable label such as "9:30".
                If nMinutos < 30 Then
                    cIntervaloHora = CStr(nHora) & "00"
                Else
                    cIntervaloHora = CStr(nHora) & "30"
                End If

                If nMinutos < 30 Then
                    cDescripcionFiltrada = CStr(nHora) & ":00"
                Else
                    cDescripcionFiltrada = CStr(nHora) & ":30"
                End If

                ' The key is the hour with no zero padding followed by "00" or "30". For example,
                ' 9:30 gives "930" and 13:00 gives "1300". A slot already present in DeparPlus_dt has the
                ' new counts added to it and is not duplicated.
                Dr1 = DeparPlus_dt.Select("Cadena1 = '" & cIntervaloHora & "'")

                ' Select returns an empty array when nothing matches, whose upper bound is -1, so
                ' this branch runs only for a slot already held in DeparPlus_dt.
                If Dr1.GetUpperBound(0) >= 0 Then
                    nContComensales = Dr1(0).NumericoInt1 + drCabeceras.Operaciones
                    nTotalComensales = Dr1(0).Numerico1 + drCabeceras.Total_Documento
                    Dr1(0).Numerico1 = nTotalComensales
                    Dr1(0).NumericoInt1 = nContComensales
                Else
                    'Esta intervalo horario no existe, lo grabo
                    nNumeroFila = nNumeroFila + 1

                    ' nNumeroFila counts only newly added slots and restarts at 1 on every call.
                    ' Diners go in as Numerico1, the document count as NumericoInt1, the key as
                    ' Cadena1 and the label as Cadena2, which is what ImprimirListado reads back.
                    DeparPlus_dt.AddDeparPlusRow(nNumeroFila, zSQL.FechaMinima, drCabeceras.Total_Documento, cIntervaloHora, 0, CInt(drCabeceras.Operaciones), 0, 0, cIntervaloHora, cDescripcionFiltrada, "", 0)
                End If
            Next

            ' Rebuilds the same human-readable filter text that ImprimirListado prints, so that
            ' the bound layout receives it through DescParam.
            Dim DescFiltro As String
            DescFiltro = ""
            If ConFiltro = True Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    DescFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    DescFiltro = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    DescFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If
            AsignarParametro("DescParam", DescFiltro, True)
            EnlazarListado(Me.DeparPlus_dt)
        End Sub

        ''' <summary>
        ''' Writes the ticket line by line through Impresion: header block, parameter lines, column
        ''' titles, one line per slot, then totals and a centred closing text.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal DatosImp As zClsListado.VarTrabajo, ByVal Ticket As PrintSettings, ByVal Impresion As zClsImpresionGeneral)
            Dim dr As DeparPlusRow
            Dim TextoImp As String
            Dim TotalComens As String
            Dim TotalOper As String
            Dim TotalComOp As String
            Dim ComensaOper As Decimal
            Dim SumaOperaciones As Decimal
            Dim SumaComensales As Decimal
            Dim PromedioOper As Decimal
            Dim HayQueNumerar As Boolean
            Dim NumeroTer As Integer

            HayQueNumerar = ParametroSQL("HayQueNumerar")
            NumeroTer = 0

            ' The printer's character width is raised to at least 56, and the separator line is
            ' that many dashes.
            DatosImp.Ancho = Ticket.Impresora.Ancho_Caracteres
            If DatosImp.Ancho < 56 Then DatosImp.Ancho = 56
            DatosImp.Ralla = New String("-"c, DatosImp.Ancho)

            ' The company block (name, address, town, tax id, blank line) is printed only when a
            ' company name is supplied.
            If Parametro("ParamNombreEmp") <> "" Then
                TextoImp = sString(Parametro("ParamNombreEmp"), DatosImp.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(TextoImp)
                TextoImp = sString(Parametro("ParamDireccionEmp"), DatosImp.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(TextoImp)
                TextoImp = sString(Parametro("ParamPoblacionEmp"), DatosImp.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(TextoImp)
                TextoImp = sString(Parametro("ParamNifEmp"), DatosImp.Ancho, zFormatStr.TipoAlineado.Centro)
                Impresion.EscribirTexto(TextoImp)

                Impresion.EscribirTexto(" ")
            End If

            Impresion.EscribirTexto(TituloListado)

            Impresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            Impresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString())
            If ParametroSQL("OpcionListar") = "'T'" Then
                Impresion.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
                Impresion.EscribirTexto(Parametro("DescTermIni"))
                Impresion.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
                Impresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Impresion.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
                Impresion.EscribirTexto(Parametro("DescTermIni"))
                Impresion.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
                Impresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            ' Here the raw value from Parametro is compared, so it is tested against "G" without
            ' quotes.
            If Parametro("OpcionListar") = "G" Then
                Impresion.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
                Impresion.EscribirTexto(Parametro("DescTermIni"))
                Impresion.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
                Impresion.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim DescFiltro As String
            DescFiltro = ""
            ' The filter line is written only when ConFiltro is on. With an unrecognised
            ' TipoSeleccion it is an empty line.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    DescFiltro = "Filtrado por : BARRA"
                End If

                If ParametroInt("TipoSeleccion") = 2 Then
                    DescFiltro = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If

                If ParametroInt("TipoSeleccion") = 3 Then
                    DescFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                Impresion.EscribirTexto(DescFiltro)
            End If

            ' MostrarHoraImpresion controls whether the current clock time is printed.
            If MostrarHoraImpresion Then Impresion.EscribirTexto(Traduc(5896) & Date.Now.ToLongTimeString)

            If HayQueNumerar Then
                ' The listing number comes from the starting terminal only, and it is printed only
                ' when HayQueNumerar is on.
                NumeroTer = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                Impresion.EscribirTexto(Traduc(5897) & CStr(NumeroTer))
            End If

            Impresion.EscribirTexto(DatosImp.Ralla)
            Impresion.EscribirTexto(Traduc(4389).ToUpper & "   " & Traduc(6810) & "     " & "COMENS.    COM/OPER")
            Impresion.EscribirTexto(DatosImp.Ralla)

            SumaOperaciones = 0
            SumaComensales = 0
            ComensaOper = 0
            ' Rows print in Numerico2 order, not in the order they were added to DeparPlus_dt.
            For Each dr In DeparPlus_dt.Select("", "Numerico2")
                ' Columns are the slot label (5 characters left aligned), operations and diners (5
                ' each, right aligned) and the ratio (11 wide, 2 decimals), giving a 33-character
                ' line that fits within the 56 minimum.
                TextoImp = sString(dr.Cadena2, 5, zFormatStr.TipoAlineado.Izquierda)
                TotalOper = sInteger(dr.NumericoInt1, True, 5, zFormatStr.TipoAlineado.Derecha)
                TotalComens = sInteger(CInt(dr.Numerico1), True, 5, zFormatStr.TipoAlineado.Derecha)
                ' Guards against division by zero. For example 12 diners over 5 operations prints
                ' 2.40, and a slot with 0 operations prints 0.00.
                If dr.NumericoInt1 > 0 Then
                    ComensaOper = dr.Numerico1 / dr.NumericoInt1
                Else
                    ComensaOper = 0
                End If
                TotalComOp = sDecimal(ComensaOper, zFormatStr.TipoDecimales.Basico, 2, True, False, 11, zFormatStr.TipoAlineado.Derecha)
                Impresion.EscribirTexto(TextoImp & " " & TotalOper & "     " & TotalComens & " " & TotalComOp)
                ' Running sums feed the totals block below.
                SumaOperaciones += dr.NumericoInt1
                SumaComensales += dr.Numerico1
            Next

            Impresion.EscribirTexto(DatosImp.Ralla)

            ' Label widths keep the values in line: 31 + 1 + 5 and 30 + 1 + 6 both end at column
            ' 37.
            TextoImp = sString(Traduc(6241), 31, zFormatStr.TipoAlineado.Izquierda)
            TotalOper = sInteger(CInt(SumaOperaciones), True, 5, zFormatStr.TipoAlineado.Derecha)
            Impresion.EscribirTexto(TextoImp & " " & TotalOper)

            TextoImp = sString("TOTAL COMENSALES", 31, zFormatStr.TipoAlineado.Izquierda)
            TotalComens = sInteger(CInt(SumaComensales), True, 5, zFormatStr.TipoAlineado.Derecha)
            Impresion.EscribirTexto(TextoImp & " " & TotalComens)

            ' The overall figure is total diners over total operations, not the mean of the row
            ' ratios. Rows 10/4 (2.50) and 3/3 (1.00) give 13/7 = 1.86, not 1.75.
            If SumaOperaciones > 0 Then
                PromedioOper = SumaComensales / SumaOperaciones
            Else
                PromedioOper = 0
            End If
            TextoImp = sString("TOTAL COMENSALES/OPERACIÓN", 30, zFormatStr.TipoAlineado.Izquierda)
            TotalComens = sDecimal(PromedioOper, zFormatStr.TipoDecimales.Basico, 2, True, False, 6, zFormatStr.TipoAlineado.Derecha)
            Impresion.EscribirTexto(TextoImp & " " & TotalComens)

            Impresion.EscribirTexto(DatosImp.Ralla)
            Impresion.EscribirTexto(" ")

            TextoImp = sString(Traduc(5900), DatosImp.Ancho, zFormatStr.TipoAlineado.Centro)
            Impresion.EscribirTexto(TextoImp)
        End Sub

    End Class

End Class
