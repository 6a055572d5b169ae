' Builds the SQL WHERE text that limits sales rows by terminal selection, shift and date range,
' reading every value from the report's quoted SQL parameters. BuildFilter chooses between three
' terminal modes from OpcionListar: an inclusive numeric terminal range ('T'), or a terminal list
' from FiltroLocalesTerminales ('L') or from ObtenerFiltroGrupoTerminales ('G'). The last two
' receive the decimal forms of TerminalInicial and TerminalFinal. Every mode excludes Tipo 4,
' bounds Fecha by both dates and adds a Turno condition unless Turno is 'T'.
Partial Public Class SalesReports3
    Public Class ProductSalesReport : Inherits ParameterListing

#Region "Funcion que utiliza la clase de ventas totales y la de ventas por terminal"

        ''' <summary>
        ''' Este metodo nos provee la clausula Where para las consultas SQL dependiendo de los parametros en la vista.
        ''' con esta funcion podemos filtrar un teminal o un rango o todos los terminales
        ''' con esta funcion podemos filtrar todos los turnos o solo un turno.
        ''' </summary>
        ''' <param name="Tabla">Tabla a la que haremos la consulta</param>
        Private Function BuildFilter(ByVal Tabla As String) As String
            ' Stays empty when OpcionListar is none of 'T', 'L' or 'G', so the caller then gets an
            ' empty string.
            Dim Filtro As String = ""
            ' ParametroSQL values come back already quoted, so literals are compared as "'T'".
            ' Tabla is prefixed with no separator, so a caller wanting "V.Terminal" must pass
            ' "V.". Example: Tabla "V.", terminals 1 to 5 and Turno 'T' give "V.Tipo <> 4 AND
            ' V.Terminal >= 1 AND V.Terminal <= 5 AND V.Fecha >= …".
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = Tabla & "Tipo <> 4 AND " & Tabla & "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & Tabla & "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & Tabla & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & Tabla & "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = Tabla & "Tipo <> 4 AND " & Tabla & "Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & Tabla & "Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & Tabla & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & Tabla & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & Tabla & "Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim Filtro_Terminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), Tabla)
                ' An empty list "()" would be invalid SQL, so it is replaced with a single
                ' Terminal = 0 condition. The replacement carries its own leading and trailing
                ' spaces because it is glued directly between "AND" and "AND".
                If Filtro_Terminales.Trim = "()" Then
                    Filtro_Terminales = " (" & Tabla & "Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = Tabla & "Tipo <> 4 AND" & Filtro_Terminales & "AND " & Tabla & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & Tabla & "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = Tabla & "Tipo <> 4 AND" & Filtro_Terminales & "AND " & Tabla & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & Tabla & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & Tabla & "Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' Same as the 'L' branch, but the terminal list is built from terminal groups.
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim Filtro_Grupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), Tabla)
                If Filtro_Grupos.Trim = "()" Then
                    Filtro_Grupos = " (" & Tabla & "Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    Filtro = Tabla & "Tipo <> 4 AND" & Filtro_Grupos & "AND " & Tabla & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & Tabla & "Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Filtro = Tabla & "Tipo <> 4 AND" & Filtro_Grupos & "AND " & Tabla & "Fecha >= " & ParametroSQL("FechaInicial") & " AND " & Tabla & "Fecha <= " & ParametroSQL("FechaFinal") & " AND " & Tabla & "Turno = " & ParametroSQL("Turno")
                End If
            End If

            Return Filtro
        End Function
#End Region

    End Class
End Class
