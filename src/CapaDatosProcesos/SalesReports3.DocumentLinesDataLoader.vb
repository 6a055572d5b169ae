' Prints a plain-text sales listing on a character printer: ImprimirListado writes a header built
' from the report parameters, then a two-line block for each row of TablaGeneral, then four totals
' and a closing line. Every line goes through impresion.EscribirTexto in call order. Widths come
' from the printer's character width held in trabajo, which also keeps the dashed separator reused
' between sections. Report options are read through Parametro, ParametroSQL and ParametroInt, and
' they decide which header lines appear.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Partial Public Class SalesReports3

  Partial Public Class DocumentLinesDataLoader

    Inherits ParameterListing
    ''' <summary>
    ''' Source rows for the body: each row supplies a text in Cadena1 and four figures in Numerico2
    ''' to Numerico5, and rows are printed in ascending Numerico1 order.
    ''' </summary>
    Private TablaGeneral As New DsInformes.GeneralDataTable

    ''' <summary>
    ''' Overrides the base listing's print step. The order of the EscribirTexto calls below is the
    ''' order of lines on paper, so moving a block moves it in the printout.
    ''' </summary>
    Protected Overrides Sub ImprimirListado(ByVal trabajo As zClsListado.VarTrabajo,
                                                 ByVal configuracion As PrintSettings,
                                                 ByVal impresion As zClsImpresionGeneral)


      Dim dr As DsInformes.GeneralRow
      Dim Cad, NumUnidades, ImporteSinIvaSinRecDto, ImporteSinIvaConRecDto, ImporteConIvaConRecDto As String
      Dim MiTerminal As Integer = 0
      Dim bNumerado As Boolean = False

      ' bNumerado only switches on the listing number line further down; a false value leaves the
      ' header without it.
      If CBool(ParametroSQL("HayQueNumerar")) Then bNumerado = True


      trabajo.Ancho = CInt(configuracion.Impresora.Ancho_Caracteres)

      ' The width is floored at 56 characters so the fixed header and column layout fit: a
      ' 40-column printer is still given 56, while an 80-column one keeps 80.
      If trabajo.Ancho < 56 Then
        trabajo.Ancho = 56
      End If


      ' The separator is one printer line of dashes and is reused for every section break.
      trabajo.Ralla = New String("-"c, trabajo.Ancho)

      ' The four company lines print only when a company name was supplied; an empty name also
      ' skips the address, town and tax id lines, even if those were given.
      If CStr(Parametro("ParamNombreEmp")) <> "" Then

        Cad = sString(CStr(Parametro("ParamNombreEmp")), trabajo.Ancho, TipoAlineado.Centro)
        impresion.EscribirTexto(Cad)
        Cad = sString(CStr(Parametro("ParamDireccionEmp")), trabajo.Ancho, TipoAlineado.Centro)
        impresion.EscribirTexto(Cad)
        Cad = sString(CStr(Parametro("ParamPoblacionEmp")), trabajo.Ancho, TipoAlineado.Centro)
        impresion.EscribirTexto(Cad)
        Cad = sString(CStr(Parametro("ParamNifEmp")), trabajo.Ancho, TipoAlineado.Centro)
        impresion.EscribirTexto(Cad)
        impresion.EscribirTexto(" ")

      End If

      impresion.EscribirTexto(TituloListado)
      impresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
      impresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
      impresion.EscribirTexto(Traduc(5891) & Parametro("Turno").ToString)

      ' OpcionListar picks which terminal-range labels are printed. T and L are compared in the
      ' quoted form ParametroSQL returns, while G is read through Parametro and compared as the
      ' bare letter. A value matching none of them prints no terminal lines.
      If ParametroSQL("OpcionListar") = "'T'" Then
        impresion.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
        impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
        impresion.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
        impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
      End If

      If ParametroSQL("OpcionListar") = "'L'" Then
        impresion.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
        impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
        impresion.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
        impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
      End If

      If CStr(Parametro("OpcionListar")) = "G" Then
        impresion.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
        impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
        impresion.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
        impresion.EscribirTexto(CStr(Parametro("DescTermFin")))
      End If

      Dim mrt As String = ""

      ' The filter caption is built only when filtering is on; a TipoSeleccion other than 1, 2 or
      ' 3 leaves mrt empty, and an empty line is printed.
      If CBool(ParametroSQL("ConFiltro")) Then

        If ParametroInt("TipoSeleccion") = 1 Then mrt = "Filtrado por : BARRA"
        If ParametroInt("TipoSeleccion") = 2 Then mrt = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
        If ParametroInt("TipoSeleccion") = 3 Then mrt = "Filtrado por : SERVICIO A DOMICILIO"

        impresion.EscribirTexto(mrt)

      End If

      If MostrarHoraImpresion Then
        impresion.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
      End If

      If bNumerado Then

        ' The number shown is obtained from the initial terminal only, so when a range is listed
        ' the first terminal decides it.
        MiTerminal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
        impresion.EscribirTexto(Traduc(5897) & CStr(MiTerminal))

      End If

      impresion.EscribirTexto(trabajo.Ralla)

      ' The column heading spacing is fixed text and is not recalculated from trabajo.Ancho.
      impresion.EscribirTexto(Traduc(7097) & "      " & Traduc(3370).ToUpper & "  " & Traduc(7092) & "     " & Traduc(3777).ToUpper)

      impresion.EscribirTexto(trabajo.Ralla)

      Dim li As Integer
      Dim ImporteSinIvaSinRecDtoTotal, ImporteSinIvaConRecDtoTotal, ImporteConIvaSinRecDtoTotal, ImporteConIvaConRecDtoTotal As Decimal

      ImporteSinIvaSinRecDtoTotal = 0
      ImporteSinIvaConRecDtoTotal = 0
      ImporteConIvaSinRecDtoTotal = 0
      ImporteConIvaConRecDtoTotal = 0

      ' Each row prints as two lines: the text alone, then the four figures. The figure line is
      ' 7+1+9+1+8+1+9 = 36 characters wide, inside the 56-character minimum.
      For Each dr In TablaGeneral.Select("", "Numerico1")

        Cad = sString(dr.Cadena1, li, TipoAlineado.Izquierda)

        impresion.EscribirTexto(Cad)

        NumUnidades = sDecimal(dr.Numerico5, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)

        ImporteSinIvaSinRecDto = sDecimal(dr.Numerico2, TipoDecimales.Basico, 2, True, False, 9, TipoAlineado.Derecha)

        ImporteSinIvaConRecDto = sDecimal(dr.Numerico3, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)

        ImporteConIvaConRecDto = sDecimal(dr.Numerico4, TipoDecimales.Basico, 2, True, False, 9, TipoAlineado.Derecha)

        impresion.EscribirTexto(NumUnidades & " " & ImporteSinIvaSinRecDto & " " & ImporteSinIvaConRecDto & " " & ImporteConIvaConRecDto)

        ' Each accumulator follows the column it sums, not its name: Numerico5 (units) feeds the
        ' first, then Numerico2, Numerico3 and Numerico4, in the order the row prints them. Raw
        ' decimals are added, so the per-row formatting does not affect the totals.
        ImporteSinIvaSinRecDtoTotal = ImporteSinIvaSinRecDtoTotal + dr.Numerico5
        ImporteSinIvaConRecDtoTotal = ImporteSinIvaConRecDtoTotal + dr.Numerico2
        ImporteConIvaSinRecDtoTotal = ImporteConIvaSinRecDtoTotal + dr.Numerico3
        ImporteConIvaConRecDtoTotal = ImporteConIvaConRecDtoTotal + dr.Numerico4

      Next

      impresion.EscribirTexto(trabajo.Ralla)

      ' Each total line is a label padded to 20 characters, a space and an 11-wide figure, 32
      ' characters in all.
      Cad = sString(Traduc(7084), 20, TipoAlineado.Izquierda)
      ' The first total sums Numerico5, the units column. That is why it prints
      ' with 3 decimals, unlike the three amount totals.
      NumUnidades = sDecimal(ImporteSinIvaSinRecDtoTotal, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)

      impresion.EscribirTexto(Cad & " " & NumUnidades)

      Cad = sString(Traduc(5888), 20, TipoAlineado.Izquierda)
      NumUnidades = sDecimal(ImporteSinIvaConRecDtoTotal, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

      impresion.EscribirTexto(Cad & " " & NumUnidades)

      Cad = sString(Traduc(7098), 20, TipoAlineado.Izquierda)
      NumUnidades = sDecimal(ImporteConIvaSinRecDtoTotal, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

      impresion.EscribirTexto(Cad & " " & NumUnidades)

      Cad = sString(Traduc(1384), 20, TipoAlineado.Izquierda)
      NumUnidades = sDecimal(ImporteConIvaConRecDtoTotal, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)

      impresion.EscribirTexto(Cad & " " & NumUnidades)

      impresion.EscribirTexto(trabajo.Ralla)
      impresion.EscribirTexto(" ")

      ' A centered closing text ends the listing, aligned to the same width as the separators.
      Cad = sString(Traduc(5900), trabajo.Ancho, TipoAlineado.Centro)
      impresion.EscribirTexto(Cad)

    End Sub
  End Class


End Class
