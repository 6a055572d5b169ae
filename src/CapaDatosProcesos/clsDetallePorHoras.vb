Imports CapaUtil
Imports CapaDatos
Imports CapaUtil.zFormatStr
Imports CapaUtil.zcConversor
Imports Traducs.Traducs

Public Class SalesReports3

''' <summary>
''' Builds one row per hour, PLU and auxiliary PLU in TablaGeneral, then prints them as a ticket-width
''' listing with unit and amount totals.
''' </summary>
Public Class HourlyPluPrintReport
Inherits ParameterListing
    Private TablaGeneral As New DsInformes.GeneralDataTable

    ''' <summary>
    ''' The selection and merge steps here are repeated in GroupedReportPrinter; a change to one
    ''' must be made to both.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()

        Dim CliVoz() As DsInformes.GeneralRow

        Dim HoraInicial As Integer = 0
        Dim HoraFinal As Integer = 0
        Dim PluInicial As Decimal = 0
        Dim PluFinal As Decimal = 0

        Dim ConFiltro As Boolean

        ' ConFiltro decides both the header join in Tablas and the extra TipoSeleccion conditions.
        ConFiltro = ParametroSQL("ConFiltro")

        '___________________________________________________________________________________________
        ' LOS PARÁMETROS USADOS PARA LISTAR
        '   cada uno debe responder a uno de los que se asignan en la pantalla de "parámetros" 
        '    OJO: ImportarParámetros mira el caption y la sugerencia de ese control
        '     si dos tienen el mismo puede dar problemas. Por eso:
        '       propiedades en pantalla es necesario actualizarlas antes sus caption(quitando y poniendo)
        '        luego en ImportarParámetros no se da este error, ya que no recuerda..

        HoraInicial = ParametroInt("HoraInicial")
        HoraFinal = ParametroInt("HoraFinal")
        PluInicial = ParametroDec("PluInicial")
        PluFinal = ParametroDec("PluFinal")

        '************************************************************************************************************
        '_________________________________________________________________
        ' Las ventas sobre el mostrador usan el campo HORA de documentos_Cabecera
        '   pues el mostrador no tiene Hora de pedido, ni hora entregado
        '_________________________________________________________________

        '_______________________________________________________________
        ' Si quieres pasar varios parámetros en tu SQL, (aunque para listados no te conviene)
        '   úsa ";" en vez de "," pues el conector de listados usa esta última y no sabría interpretarlo
        ' Los ";" los cambiará más tarde

        Dim DtVozDg As New DsInformes.DtDetalleHorasDataTable
        Dim DrVozDg As DsInformes.DtDetalleHorasRow

        ' Every branch below excludes Documentos_Lineas.Tipo 4.
        Dim WHERE As String = ""

        ' ParametroSQL returns text values already quoted for SQL, so the option is compared as
        ' "'T'" with the quotes. T selects by a plain terminal range, L and G build the terminal
        ' condition through a helper. For any other value WHERE stays empty.
        If ParametroSQL("OpcionListar") = "'T'" Then

            ' Turno "'T'" means every shift, so no Turno condition is added.
            If ParametroSQL("Turno") = "'T'" Then
                WHERE = "Documentos_Lineas.Tipo <> 4 AND " &
                        "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                WHERE = "Documentos_Lineas.Tipo <> 4 AND " &
                        "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
        End If

        Dim WPag As String
        Dim WPagShow As String
        '_______________________________________________________________
        'por terminal
        If ParametroSQL("OpcionListar") = "'L'" Then

            WPagShow = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
            ' When the builder returns an empty "()", it is replaced with a condition on Terminal
            ' 0, so the WHERE stays valid SQL.
            If WPagShow.Trim() = "()" Then
                WPagShow = " (Documentos_Lineas.Terminal = 0) "
            End If

            If ParametroSQL("Turno") = "'T'" Then
                ' The text joined in between must carry its own leading and trailing space,
                ' because it sits between "AND" and "AND " with none of its own. The fallback at
                ' the "()" check keeps that rule.
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & WPagShow & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & WPagShow & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
        End If
        '_______________________________________________________________
        'por grupo
        Dim wpaggp As String
        If ParametroSQL("OpcionListar") = "'G'" Then

            wpaggp = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
            If wpaggp.Trim() = "()" Then
                wpaggp = " (Documentos_Lineas.Terminal = 0) "
            End If

            If ParametroSQL("Turno") = "'T'" Then
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & wpaggp & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & wpaggp & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
        End If

        '_______________________________________________________________
        '_______________________________________________________________

        If ConFiltro Then
            ' 1 keeps Salon 0 without home delivery, 2 keeps a Salon range without home delivery,
            ' and 3 keeps Salon 0 with home delivery. Any other value adds nothing.
            If ParametroInt("TipoSeleccion") = 1 Then
                WHERE = WHERE & " AND (Documentos_Cabecera.Salon = 0)" &
                                " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
            End If
            If ParametroInt("TipoSeleccion") = 2 Then
                WHERE = WHERE & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") &
                                " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ")" &
                                " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
            End If
            If ParametroInt("TipoSeleccion") = 3 Then
                WHERE = WHERE & " AND (Documentos_Cabecera.Salon = 0)" &
                                " AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
            End If
        End If

        Dim Campos As String = ""
        Dim Tablas As String = ""
        Dim OrdenarPor As String = ""
        Dim Grupo As String = ""

        ' Hora is the hour of the line, 0–23. Units and amount are summed per group of Grupo.
        Campos = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion, datepart(hour,Documentos_Lineas.Hora) as " &
                 "Hora, " &
                 "SUM(Documentos_Lineas.Unidades) AS Unidades, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " &
                 "Articulos.Descripcion AS DescripcionPLU"

        ' Documentos_Cabecera is joined only when ConFiltro is set, and only then do the
        ' TipoSeleccion conditions above refer to it. Keep the two together, or the filter names a
        ' table missing from FROM. The INNER JOIN on Serie and Numero drops lines with no matching
        ' header, so a filtered run can count fewer lines than an unfiltered one.
        If ConFiltro Then
            Tablas = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON 
                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero 
                                                LEFT OUTER JOIN dbo.Articulos ON
                                                    dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"
        Else
            ' The LEFT OUTER JOIN keeps lines whose PLU has no Articulos row. For those lines
            ' DescripcionPLU comes back NULL from SQL.
            Tablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
        End If

        ' Grupo must list every column in Campos that is not summed. Both descriptions are in it,
        ' so one PLU, auxiliary PLU and hour can return several rows when line descriptions
        ' differ. The loop below merges them.
        Grupo = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado,datepart(hour,Documentos_Lineas.Hora), " &
                "Documentos_Lineas.Descripcion, Articulos.Descripcion"

        '_______________________________________________________________
        ' Aquí hacemos la SELECT
        '_______________________________________________________________

        'nombre de la tabla, lista de campos, fromSimple, filtro, ordenarPor, Top
        'nombre de la tabla, lista de campos, tablas-FROM, filtro, ordenarPor, Top
        ' por si se entiende mejor:
        'Fill(DtInforme, Campos, Tablas, Filtro, OrdenarPor, Top)

        'no es fromsimple, pero le mentimos porque no queremos que ponga un group by final

        Ta.FillMasivo(DtVozDg, Campos, Tablas, WHERE, "Hora", False, True, Grupo)

        '_________________________________________________________________
        ' recorremos los RD escritos, para rellenar las 24 horas y TOTALES

        Dim hh As Integer = 0
        Dim hp As Integer = 0
        Dim nReg As Integer = 0

        Dim wUnidades As Decimal = 0
        Dim wTotalConDto As Decimal = 0
        Dim wCodPlu As Decimal = 0
        Dim wPlu_Aux As Decimal = 0

        Dim wDescripcion As String = ""

        For Each rrDg In DtVozDg

            hh = rrDg.Hora
            wCodPlu = rrDg.PLU
            wPlu_Aux = rrDg.PLU_Aux_Combinado

            If rrDg.PLU_Aux_Combinado = 0 Then
                If rrDg.IsDescripcionPLUNull() = False Then
                    wDescripcion = rrDg.DescripcionPLU
                Else
                    wDescripcion = "**" & Traduc(13192) & "**"
                End If
            Else
                wDescripcion = rrDg.Descripcion
            End If

            ' Hour and PLU ranges are applied here, after the query, with both bounds inclusive.
            ' Changing them does not change the SQL.
            If hh >= HoraInicial AndAlso
                hh <= HoraFinal AndAlso
                wCodPlu >= PluInicial AndAlso
                wCodPlu <= PluFinal Then

                '_______________
                ' Siempre de 1 a 24
                hp = hh

                ' datepart(hour) yields 0–23, so hour 0 gives hp 1 and hour 23 gives hp 24. A
                ' value of 24 would also map to 1.
                If hp = 24 Then hp = 0

                hp = hp + 1

                '_______________
                ' Voy a registrar una nueva línea:

                CliVoz = TablaGeneral.Select("Numerico5 = " & hh & " AND Numerico3 = " & wCodPlu & " AND Numerico4 = " & wPlu_Aux)

                ' Rows are merged on hour, PLU and auxiliary PLU, and only the first row seen
                ' supplies the description. The filter above and the reads in PrintReport give the
                ' layout: Numerico1 is the amount, Numerico2 the units, Numerico3 the PLU,
                ' Numerico4 the auxiliary PLU, Numerico5 the hour, Numerico6 the 1-based hour and
                ' Cadena1 the description.
                If CliVoz.GetUpperBound(0) >= 0 Then
                    wUnidades = CliVoz(0).Numerico2 + rrDg.Unidades
                    wTotalConDto = CliVoz(0).Numerico1 + rrDg.Total_Con_Rec_Dto
                    CliVoz(0).Numerico1 = wTotalConDto
                    CliVoz(0).Numerico2 = wUnidades
                Else
                    ' nReg counts only new rows, so the ids run 1, 2, 3… with no gaps, whatever
                    ' the number of merged rows.
                    nReg = nReg + 1
                    TablaGeneral.AddGeneralRow(nReg, zSQL.FechaMinima(), rrDg.Total_Con_Rec_Dto, rrDg.Unidades, wCodPlu, wPlu_Aux, hh, hp,
                              0, 0, 0, 0, 0, 0, 0, 0, 0, wDescripcion, "", "", "", "", "", "", "", "", "")
                End If
            End If
        Next

        '_____________________________________________________________________________________

        Dim DF3 As String = ""


        ' These texts are built again in PrintReport. Keep both in step.
        If ConFiltro Then
            If ParametroInt("TipoSeleccion") = 1 Then
                DF3 = "Filtrado por : BARRA"
            End If
            If ParametroInt("TipoSeleccion") = 2 Then
                DF3 = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
            End If
            If ParametroInt("TipoSeleccion") = 3 Then
                DF3 = "Filtrado por : SERVICIO A DOMICILIO"
            End If

        End If

        ' DescParam is set before the table is linked, so the linked listing can show it.
        AsignarParametro("DescParam", DF3, True)

        '_____________________________________________________________________________________
        ' if there are "subreports" to link, do it before EnlazarListado 

        EnlazarListado(TablaGeneral)

    End Sub

    ''' <summary>
    ''' Prints the rows left in TablaGeneral by GenerarDatos. Only the row layout and column widths are tied
    ''' to Ancho; the header and total lines use their own widths.
    ''' </summary>
    Protected Overrides Sub ImprimirListado(TLin As zClsListado.VarTrabajo,
                                        PrImp As PrintSettings,
                                        ImpresionG As zClsImpresionGeneral)

        Dim CliVoz As DsInformes.GeneralRow
        ' TLin.Ralla, .Fila .Ancho y .Vltr de TLin

        Dim Concepto As String = ""
        Dim cPrecio As String = ""
        Dim cUnidades As String = ""
        Dim c12 As String = ""

        Dim wConNum As Integer = 0
        Dim SeNumera As Boolean = False

        If ParametroSQL("HayQueNumerar") Then SeNumera = True

        '-------------------
        TLin.Ancho = CInt(PrImp.Impresora.Ancho_Caracteres)
        ' The fixed columns take 27 characters: 5 + 1 + 9 + 1 + 10 plus the separator before the
        ' description. The description gets Ancho - 27. At the 56-character minimum it gets 29,
        ' and a row is 5+1+29+1+9+1+10 = 56.
        If TLin.Ancho < 56 Then TLin.Ancho = 56

        '-------------------

        ' línea divisoria
        TLin.Ralla = New [String]("-"c, TLin.Ancho)
        '_____________________________________________________________________________________
        ' Cabeceras de los Listados, adaptadas a la longitud del papel
        Dim CabDatos As String = ""

        ' The address, town and tax-id lines are printed only with a company name, even when they
        ' are empty.
        If Parametro("ParamNombreEmp") <> "" Then
            CabDatos = sString(Parametro("ParamNombreEmp"), TLin.Ancho, TipoAlineado.Centro)
            ImpresionG.EscribirTexto(CabDatos)

            CabDatos = sString(Parametro("ParamDireccionEmp"), TLin.Ancho, TipoAlineado.Centro)
            ImpresionG.EscribirTexto(CabDatos)
            CabDatos = sString(Parametro("ParamPoblacionEmp"), TLin.Ancho, TipoAlineado.Centro)
            ImpresionG.EscribirTexto(CabDatos)
            CabDatos = sString(Parametro("ParamNifEmp"), TLin.Ancho, TipoAlineado.Centro)
            ImpresionG.EscribirTexto(CabDatos)

            ImpresionG.EscribirTexto(" ")
        End If

        ImpresionG.EscribirTexto(TituloListado)

        ' FechaInicial and FechaFinal must convert with CDate, or the header fails before any row
        ' is printed.
        ImpresionG.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
        ImpresionG.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
        ImpresionG.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)
        If ParametroSQL("OpcionListar") = "'T'" Then
            ImpresionG.EscribirTexto(Traduc(5892) & Parametro("TerminalInicial"))
            ImpresionG.EscribirTexto(Parametro("DescTermIni"))
            ImpresionG.EscribirTexto(Traduc(5893) & Parametro("TerminalFinal"))
            ImpresionG.EscribirTexto(Parametro("DescTermFin"))
        End If

        If ParametroSQL("OpcionListar") = "'L'" Then
            ImpresionG.EscribirTexto(Traduc(5894) & Parametro("TerminalInicial"))
            ImpresionG.EscribirTexto(Parametro("DescTermIni"))
            ImpresionG.EscribirTexto(Traduc(5895) & Parametro("TerminalFinal"))
            ImpresionG.EscribirTexto(Parametro("DescTermFin"))
        End If

        If Parametro("OpcionListar") = "G" Then
            ImpresionG.EscribirTexto(Traduc(13613) & Parametro("TerminalInicial"))
            ImpresionG.EscribirTexto(Parametro("DescTermIni"))
            ImpresionG.EscribirTexto(Traduc(13614) & Parametro("TerminalFinal"))
            ImpresionG.EscribirTexto(Parametro("DescTermFin"))
        End If

        Dim DF3 As String = ""

        ' This repeats the filter text of GenerarDatos. It is printed only when ConFiltro is set.
        If ParametroSQL("ConFiltro") Then
            If ParametroInt("TipoSeleccion") = 1 Then
                DF3 = "Filtrado por : BARRA"
            End If
            If ParametroInt("TipoSeleccion") = 2 Then
                DF3 = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
            End If
            If ParametroInt("TipoSeleccion") = 3 Then
                DF3 = "Filtrado por : SERVICIO A DOMICILIO"
            End If

            ImpresionG.EscribirTexto(DF3)


        End If

        If MostrarHoraImpresion Then ImpresionG.EscribirTexto(Traduc(5896) &
                                              Date.Now.ToLongTimeString)

        '-------------------
        If SeNumera Then
            ' The number line is printed only when HayQueNumerar is set.
            wConNum = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
            ImpresionG.EscribirTexto(Traduc(5897) & wConNum)
        End If

        ImpresionG.EscribirTexto(TLin.Ralla)

        ' nDe_car is the description width shared by the column header and every row.
        Dim nDe_car = TLin.Ancho - 27

        Dim D2 As String = Traduc(5985)
        D2 = D2.PadRight(nDe_car, " "c)
        ' Padding and then cutting makes the header title exactly nDe_car wide, whether the
        ' translation is short or long.
        D2 = D2.Substring(0, nDe_car)

        ImpresionG.EscribirTexto(Traduc(4389).ToUpper & "  " & D2 & "  " &
                                 Traduc(3759).ToUpper & "    " & Traduc(3370).ToUpper)
        ImpresionG.EscribirTexto(TLin.Ralla)

        Dim TotalUnid As Decimal = 0
        Dim TotalImpo As Decimal = 0

        Dim wPlu As Decimal = -1

        Dim Aux1 As String = ""

        ' plu
        ' combinar los pluauxiliares (sea comb que sea)


        For Each CliVoz In TablaGeneral.Select("", "Numerico5,Numerico3")
            ' wPlu holds the previous row's hour, not a PLU. The "hour-hp" label, such as "13-14",
            ' is printed only when the hour differs from the row before, starting from -1. The
            ' other rows get five spaces so the columns stay aligned.
            If wPlu <> CliVoz.Numerico5 Then
                Aux1 = Convert.ToInt32(CliVoz.Numerico5) & "-" & Convert.ToInt32(CliVoz.Numerico6)
            Else
                Aux1 = "     "
            End If
            Concepto = sString(Aux1, 5, TipoAlineado.Izquierda)
            c12 = sString(CliVoz.Cadena1, nDe_car, TipoAlineado.Izquierda)

            ' cPrecio carries the units (Numerico2, 3 decimals, width 9) and cUnidades the amount
            ' (Numerico1, 2 decimals, width 10). Changing either width breaks the 27-character sum
            ' used for nDe_car.
            cPrecio = sDecimal(CliVoz.Numerico2, TipoDecimales.Basico, 3, True, False, 9, TipoAlineado.Derecha)
            cUnidades = sDecimal(CliVoz.Numerico1, TipoDecimales.Basico, 2, True, False, 10, TipoAlineado.Derecha)

            ImpresionG.EscribirTexto(Concepto & " " & c12 & " " & cPrecio & " " & cUnidades)

            ' TotalUnid sums units from Numerico2 and TotalImpo sums amounts from Numerico1,
            ' matching the row columns.
            TotalUnid = TotalUnid + CliVoz.Numerico2
            TotalImpo = TotalImpo + CliVoz.Numerico1

            wPlu = CliVoz.Numerico5

        Next

        ImpresionG.EscribirTexto(TLin.Ralla)

        'igualar a con los mismos anchos que la linea
        Concepto = sString(Traduc(5986), 20, TipoAlineado.Izquierda)
        ' Totals use 20 + 1 + 11 = 32 characters, whatever Ancho is.
        cPrecio = sDecimal(TotalUnid, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)

        ImpresionG.EscribirTexto(Concepto & " " & cPrecio)

        '____________________________________________________________________________________
        '   Imprimimos los totales

        Concepto = sString(Traduc(5899), 20, TipoAlineado.Izquierda)
        cPrecio = sDecimal(TotalImpo, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

        ImpresionG.EscribirTexto(Concepto & " " & cPrecio)


        ImpresionG.EscribirTexto(TLin.Ralla)

        ImpresionG.EscribirTexto(" ")
        Concepto = sString(Traduc(5900), TLin.Ancho, TipoAlineado.Centro)
        ImpresionG.EscribirTexto(Concepto)

    End Sub

End Class

''' <summary>
''' Same selection and merge as HourlyPluPrintReport, written into General_dt and linked without a
''' PrintReport override of its own. Keep both copies in step.
''' </summary>
Partial Public Class GroupedReportPrinter
Inherits ParameterListing
    Private General_dt As New DsInformes.GeneralDataTable

    ''' <summary>
    ''' Any change to the WHERE, joins or Grupo must match HourlyPluPrintReport.GenerarDatos.
    ''' </summary>
    Protected Overrides Sub GenerarDatos()

        Dim CliVoz() As DsInformes.GeneralRow

        Dim HoraInicial As Integer = 0
        Dim HoraFinal As Integer = 0
        Dim PluInicial As Decimal = 0
        Dim PluFinal As Decimal = 0

        Dim ConFiltro As Boolean

        ConFiltro = ParametroSQL("ConFiltro")

        '___________________________________________________________________________________________
        ' LOS PARÁMETROS USADOS PARA LISTAR
        '   cada uno debe responder a uno de los que se asignan en la pantalla de "parámetros" 
        '    OJO: ImportarParámetros mira el caption y la sugerencia de ese control
        '     si dos tienen el mismo puede dar problemas. Por eso:
        '       propiedades en pantalla es necesario actualizarlas antes sus caption(quitando y poniendo)
        '        luego en ImportarParámetros no se da este error, ya que no recuerda..

        HoraInicial = ParametroInt("HoraInicial")
        HoraFinal = ParametroInt("HoraFinal")
        PluInicial = ParametroDec("PluInicial")
        PluFinal = ParametroDec("PluFinal")

        '************************************************************************************************************
        '_________________________________________________________________
        ' Las ventas sobre el mostrador usan el campo HORA de documentos_Cabecera
        '   pues el mostrador no tiene Hora de pedido, ni hora entregado
        '_________________________________________________________________

        '_______________________________________________________________
        ' Si quieres pasar varios parámetros en tu SQL, (aunque para listados no te conviene)
        '   úsa ";" en vez de "," pues el conector de listados usa esta última y no sabría interpretarlo
        ' Los ";" los cambiará más tarde

        Dim DtVozDg As New DsInformes.DtDetalleHorasDataTable
        Dim DrVozDg As DsInformes.DtDetalleHorasRow

        Dim WHERE As String = ""

        If ParametroSQL("OpcionListar") = "'T'" Then

            If ParametroSQL("Turno") = "'T'" Then
                WHERE = "Documentos_Lineas.Tipo <> 4 AND " &
                        "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                WHERE = "Documentos_Lineas.Tipo <> 4 AND " &
                        "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " &
                        "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
        End If

        Dim WPag As String
        Dim WPagShow As String
        '_______________________________________________________________
        'por terminal
        If ParametroSQL("OpcionListar") = "'L'" Then

            WPagShow = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
            ' An empty "()" from the builder is replaced so the WHERE stays valid. The text must
            ' keep its own spaces around it.
            If WPagShow.Trim() = "()" Then
                WPagShow = " (Documentos_Lineas.Terminal = 0) "
            End If

            If ParametroSQL("Turno") = "'T'" Then
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & WPagShow & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & WPagShow & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
        End If
        '_______________________________________________________________
        'por grupo
        Dim wpaggp As String
        If ParametroSQL("OpcionListar") = "'G'" Then

            wpaggp = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
            If wpaggp.Trim() = "()" Then
                wpaggp = " (Documentos_Lineas.Terminal = 0) "
            End If

            If ParametroSQL("Turno") = "'T'" Then
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & wpaggp & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal")
            Else
                WHERE = "Documentos_Lineas.Tipo <> 4 AND" & wpaggp & "AND " &
                        "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " &
                        "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " &
                        "Documentos_Lineas.Turno = " & ParametroSQL("Turno")
            End If
        End If

        '_______________________________________________________________
        '_______________________________________________________________

        If ConFiltro Then
            If ParametroInt("TipoSeleccion") = 1 Then
                WHERE = WHERE & " AND (Documentos_Cabecera.Salon = 0)" &
                                " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
            End If
            If ParametroInt("TipoSeleccion") = 2 Then
                WHERE = WHERE & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") &
                                " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ")" &
                                " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
            End If
            If ParametroInt("TipoSeleccion") = 3 Then
                WHERE = WHERE & " AND (Documentos_Cabecera.Salon = 0)" &
                                " AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
            End If
        End If

        Dim Campos As String = ""
        Dim Tablas As String = ""
        Dim OrdenarPor As String = ""
        Dim Grupo As String = ""

        Campos = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion, datepart(hour,Documentos_Lineas.Hora) as " &
                 "Hora, " &
                 "SUM(Documentos_Lineas.Unidades) AS Unidades, SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " &
                 "Articulos.Descripcion AS DescripcionPLU"

        ' The header join is needed only because the TipoSeleccion conditions refer to
        ' Documentos_Cabecera. The INNER JOIN drops lines without a header.
        If ConFiltro Then
            Tablas = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON
                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND
                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero 
                                                LEFT OUTER JOIN dbo.Articulos ON 
                                                    dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"
        Else
            Tablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
        End If

        ' Grouping by both descriptions can split one PLU, auxiliary PLU and hour into several
        ' rows. The loop merges them.
        Grupo = "Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado,datepart(hour,Documentos_Lineas.Hora), " &
                "Documentos_Lineas.Descripcion, Articulos.Descripcion"

        '_______________________________________________________________
        ' Aquí hacemos la SELECT
        '_______________________________________________________________

        'nombre de la tabla, lista de campos, fromSimple, filtro, ordenarPor, Top
        'nombre de la tabla, lista de campos, tablas-FROM, filtro, ordenarPor, Top
        ' por si se entiende mejor:
        'Fill(DtInforme, Campos, Tablas, Filtro, OrdenarPor, Top)

        'no es fromsimple, pero le mentimos porque no queremos que ponga un group by final

        Ta.FillMasivo(DtVozDg, Campos, Tablas, WHERE, "Hora", False, True, Grupo)

        '_________________________________________________________________
        ' recorremos los RD escritos, para rellenar las 24 horas y TOTALES

        Dim hh As Integer = 0
        Dim hp As Integer = 0
        Dim nReg As Integer = 0

        Dim wUnidades As Decimal = 0
        Dim wTotalConDto As Decimal = 0
        Dim wCodPlu As Decimal = 0
        Dim wPlu_Aux As Decimal = 0

        Dim wDescripcion As String = ""

        For Each rrDg In DtVozDg

            hh = rrDg.Hora
            wCodPlu = rrDg.PLU
            wPlu_Aux = rrDg.PLU_Aux_Combinado

            If rrDg.PLU_Aux_Combinado = 0 Then
                If rrDg.IsDescripcionPLUNull() = False Then
                    wDescripcion = rrDg.DescripcionPLU
                Else
                    wDescripcion = "**" & Traduc(13192) & "**"
                End If
            Else
                wDescripcion = rrDg.Descripcion
            End If

            ' Inclusive hour and PLU ranges are applied here, not in SQL.
            If hh >= HoraInicial AndAlso
                hh <= HoraFinal AndAlso
                wCodPlu >= PluInicial AndAlso
                wCodPlu <= PluFinal Then

                '_______________
                ' Siempre de 1 a 24
                hp = hh

                ' Hour 0 gives hp 1 and hour 23 gives hp 24.
                If hp = 24 Then hp = 0

                hp = hp + 1

                '_______________
                ' Voy a registrar una nueva línea:

                CliVoz = General_dt.Select("Numerico3 = " & wCodPlu & " AND Numerico4 = " & wPlu_Aux & " AND Numerico5 = " & hh)

                ' The condition order differs from HourlyPluPrintReport, but it matches on the
                ' same three fields. Numerico1 accumulates the amount and Numerico2 the units.
                If CliVoz.GetUpperBound(0) >= 0 Then
                    wUnidades = CliVoz(0).Numerico2 + rrDg.Unidades
                    wTotalConDto = CliVoz(0).Numerico1 + rrDg.Total_Con_Rec_Dto
                    CliVoz(0).Numerico1 = wTotalConDto
                    CliVoz(0).Numerico2 = wUnidades
                Else
                    nReg = nReg + 1
                    General_dt.AddGeneralRow(nReg, zSQL.FechaMinima(), rrDg.Total_Con_Rec_Dto, rrDg.Unidades, wCodPlu, wPlu_Aux, hh, hp,
                              0, 0, 0, 0, 0, 0, 0, 0, 0, wDescripcion, "", "", "", "", "", "", "", "", "")
                End If
            End If
        Next

        '_____________________________________________________________________________________

        Dim DF3 As String = ""


        If ConFiltro Then
            If ParametroInt("TipoSeleccion") = 1 Then
                DF3 = "Filtrado por : BARRA"
            End If
            If ParametroInt("TipoSeleccion") = 2 Then
                DF3 = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
            End If
            If ParametroInt("TipoSeleccion") = 3 Then
                DF3 = "Filtrado por : SERVICIO A DOMICILIO"
            End If

        End If

        ' DescParam must be set before EnlazarListado links General_dt.
        AsignarParametro("DescParam", DF3, True)

        '_____________________________________________________________________________________
        ' if there are "subreports" to link, do it before EnlazarListado 

        EnlazarListado(General_dt)

    End Sub

End Class

End Class
