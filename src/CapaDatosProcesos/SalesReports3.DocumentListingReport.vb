' Prints a fixed-width text listing of the document headers held in Dt_DocumentosCabecera, grouped
' by terminal, through the printer object passed in by the ParameterListing base. The single
' override writes its parts in this order: an optional company block, the title, the date and
' shift range, the terminal range in the form chosen by OpcionListar, the optional print time and
' listing number, and then the documents of each terminal. A document line may be followed by a
' line for the document it credits and a line for the credit note issued against it. Column widths
' are fixed, so the layout relies on the minimum paper width set at the start.
Imports CapaUtil.zClsListado.VarTrabajo

Partial Public Class SalesReports3
    Partial Public Class DocumentListingReport
        Inherits ParameterListing
        ''' <summary>
        ''' Source rows for the listing. ImprimirListado only reads this table and prints whatever
        ''' it holds when called, so an empty table yields just the headers and the footer.
        ''' </summary>
        Private Dt_DocumentosCabecera As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable

        ''' <summary>
        ''' Writes the whole listing line by line. Trabajo.Ancho and Trabajo.Ralla are set first
        ''' because every centred line and separator below depends on them.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(ByVal Trabajo As CapaUtil.zClsListado.VarTrabajo, ByVal Configuracion As PrintSettings, ByVal Impresora As CapaUtil.zClsImpresionGeneral)
            Dim Fila As CapaDatos.DsDocumentos.Documentos_CabeceraRow
            Dim Cadena1 As String
            Dim Cadena2 As String
            Dim Cadena3 As String
            Dim NumeroListado As Integer
            NumeroListado = 0
            Dim NumerarTickets As Boolean = False

            ' The parameter value is converted to Boolean implicitly, so numbering is switched on
            ' only when it converts to True.
            If ParametroSQL("HayQueNumerar") Then
                NumerarTickets = True
            End If

            'Asignamos el ancho del papel que se imprime
            Trabajo.Ancho = Configuracion.Impresora.Ancho_Caracteres
            ' Enforces a 56-character minimum width, so a printer reporting 40 columns still gets
            ' 56-character separators and centring.
            If Trabajo.Ancho < 56 Then Trabajo.Ancho = 56
            'Calculamos una linea para imprimir con caracteres de ralla
            Trabajo.Ralla = New String("-"c, Trabajo.Ancho)

            'Imprimimos un encabezado con los datos de la empresa
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                ' The company block is printed only when a company name is set. The address, town
                ' and tax-id lines that follow are centred the same way even when they are empty.
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamNombreEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamDireccionEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamPoblacionEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Cadena1 = CapaUtil.zFormatStr.sString(Parametro("ParamNifEmp"), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
                Impresora.EscribirTexto(Cadena1)
                Impresora.EscribirTexto(" ")
            End If

            'Imprimimos el título del listado
            Impresora.EscribirTexto(TituloListado)
            'Imprimimos las fechas y el turno
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
            Impresora.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)
            'Imprimimos el terminal inicial y final dependiendo del parámetro en el report
            If ParametroSQL("OpcionListar") = "'T'" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5892) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5893) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5894) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5895) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(13613) & CStr(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Parametro("DescTermIni"))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(13614) & CStr(Parametro("TerminalFinal")))
                Impresora.EscribirTexto(Parametro("DescTermFin"))
            End If
            If MostrarHoraImpresion Then Impresora.EscribirTexto(Traducs.Traducs.Traduc(5896) & DateTime.Now.ToLongTimeString)
            If NumerarTickets Then
                ' The listing number is requested only for the start terminal and only when
                ' numbering is on. Otherwise NumeroListado stays 0 and no number is printed.
                NumeroListado = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
                Impresora.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(NumeroListado))
            End If


            Impresora.EscribirTexto(Trabajo.Ralla)
            ' The column header text is fixed and not translated. It matches the 10-character
            ' date, the 18-character document number and the 9-character total used in each row.
            Impresora.EscribirTexto("Fecha      Documento          Total Docum.")
            Impresora.EscribirTexto(Trabajo.Ralla)
            Dim aValores() As Decimal
            Dim Rec As Decimal = -1
            Dim Puntero As Integer = -1
            ' First pass: the rows come sorted by Terminal, so each change of value adds one
            ' distinct terminal to aValores. For example, terminals 3,3,5,7,7 give aValores =
            ' {3,5,7} and Puntero = 2. Rec starts at -1 as a value that no terminal is expected to
            ' hold.
            For Each Fila In Dt_DocumentosCabecera.Select("", "Terminal")
                If Fila.Terminal <> Rec Then
                    Rec = Fila.Terminal
                    Puntero = Puntero + 1
                    If Puntero = 0 Then
                        ' The first distinct terminal creates the array, and each later one grows
                        ' it by one while keeping the earlier entries.
                        ReDim aValores(0)
                    Else
                        ReDim Preserve aValores(Puntero)
                    End If
                    aValores(Puntero) = Rec
                End If
            Next
            Rec = -1
            ' With an empty table Puntero stays -1, so this loop never runs and the unallocated
            ' aValores is never indexed.
            For aDo As Integer = 0 To Puntero
                ' Second pass: the documents of one terminal, ordered by date, series and number.
                ' Terminals therefore print in ascending order, with documents in date order
                ' inside each.
                For Each Fila In Dt_DocumentosCabecera.Select("Terminal =" & aValores(aDo), "Fecha,Serie,Numero")
                    Cadena1 = CapaUtil.zFormatStr.sString(Fila.Numero_Documento, 18, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                    Cadena2 = CapaUtil.zFormatStr.sFecha(Fila.Fecha, CapaUtil.zFormatStr.TipoFecha.SoloFecha, Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    Cadena3 = CapaUtil.zFormatStr.sDecimal(Fila.Total_Con_Propina, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 9, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                    ' Each row is the date, a space, the document number, a space and the total:
                    ' 10 + 1 + 18 + 1 + 9 = 39 characters, within the 56-character minimum.
                    Impresora.EscribirTexto(Cadena2 & " " & Cadena1 & " " & Cadena3)
                    ' A positive Numero_Documento_Abonado adds a line for the original document
                    ' that this one credits.
                    If Fila.Numero_Documento_Abonado > 0 Then
                        Dim Texto As String
                        Texto = Convert.ToInt32(Fila.Numero_Documento_Abonado)
                        ' The number is converted to an integer, zero-padded to 8 digits and
                        ' prefixed with the trimmed series. For example, series "A " and number
                        ' 125 give "A00000125".
                        Texto = Texto.PadLeft(8, "0"c)
                        Texto = Fila.Serie_Documento_Abonado.Trim & Texto
                        Cadena1 = CapaUtil.zFormatStr.sString(Texto, 18, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                        Cadena2 = CapaUtil.zFormatStr.sFecha(Fila.Fecha_Documento_Abonado, CapaUtil.zFormatStr.TipoFecha.SoloFecha, Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                        Impresora.EscribirTexto("Docum. Original " & Cadena1 & " " & Cadena2)
                    End If
                    ' A positive Numero_Documento_Abono adds a line for the credit note issued
                    ' against this document, built the same way as the original-document line.
                    If Fila.Numero_Documento_Abono > 0 Then
                        Dim Texto As String
                        Texto = Convert.ToInt32(Fila.Numero_Documento_Abono)
                        Texto = Texto.PadLeft(8, "0"c)
                        Texto = Fila.Serie_Documento_Abono.Trim & Texto
                        Cadena1 = CapaUtil.zFormatStr.sString(Texto, 18, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
                        Cadena2 = CapaUtil.zFormatStr.sFecha(Fila.Fecha_Documento_Abono, CapaUtil.zFormatStr.TipoFecha.SoloFecha, Nothing, 10, CapaUtil.zFormatStr.TipoAlineado.Derecha)
                        Impresora.EscribirTexto("Docum. Abono    " & Cadena1 & " " & Cadena2)
                    End If
                Next
            Next aDo
            Impresora.EscribirTexto(Trabajo.Ralla)
            Impresora.EscribirTexto(" ")
            ' Closing line: a translated text centred on the full paper width.
            Cadena1 = CapaUtil.zFormatStr.sString(Traducs.Traducs.Traduc(5900), Trabajo.Ancho, CapaUtil.zFormatStr.TipoAlineado.Centro)
            Impresora.EscribirTexto(Cadena1)
        End Sub
    End Class
End Class
