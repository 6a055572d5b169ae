''' <summary>
''' Lista en la que está cada una de las configuraciones por terminal a tener en cuenta
''' </summary>
Public Class ClsControlFiscal_ConfigLista
    Inherits List(Of ClsControlFiscal_Config)

    '''<summary>
    ''' Terminal por defecto para utilizar en el sistema
    ''' </summary>
    Public Shared TerminalPorDefecto As String = "0"

    '''<summary>
    ''' Devuelve la configuración del usuario correspondiente al número de terminal indicado de manera opcional. Devuelve Nothing si no encuentra ninguna coincidencia
    ''' </summary>
    Public Function ConfigUsuario(Terminal As String) As IConfigUsuarioEntity

        ' The first entry whose Terminal matches exactly wins, even if the requested value on it
        ' is Nothing. With no match, the TerminalPorDefecto entry is tried once. That call cannot
        ' recurse again because its argument equals the default.
        For Each Item As ClsControlFiscal_Config In Me
            If Item.Terminal = Terminal Then
                Return Item.ConfigUsuario
            End If
        Next

        If Terminal <> TerminalPorDefecto Then
            Return ConfigUsuario(TerminalPorDefecto)
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Devuelve la información global del usuario correspondiente al número de terminal indicado. Devuelve Nothing si no encuentra ninguna coincidencia
    ''' </summary>
    Public Function InfoGlobal(Terminal As String) As InfoGlobalControlFiscal

        For Each Item As ClsControlFiscal_Config In Me
            If Item.Terminal = Terminal Then
                Return Item.InfoGlobal
            End If
        Next

        If Terminal <> TerminalPorDefecto Then
            Return InfoGlobal(TerminalPorDefecto)
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Devuelve el procesador fiscal del usuario correspondiente al número de terminal indicado. Devuelve Nothing si no encuentra ninguna coincidencia
    ''' </summary>
    Public Function ProcesadorFiscal(Terminal As String) As ProcesadorFiscal

        For Each Item As ClsControlFiscal_Config In Me
            If Item.Terminal = Terminal Then
                Return Item.ProcesadorFiscal
            End If
        Next

        If Terminal <> TerminalPorDefecto Then
            Return Me.ProcesadorFiscal(TerminalPorDefecto)
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Busca información adicional en la configuración para conocer el terminal que se debe utilizar. Devuelve "" si no lo encuentra
    ''' </summary>
    Public Function TerminalDeFacturacionObtenidoDeSerie(SerieDeFactura As String) As String

        ' Any exception during the scan is swallowed and reported as "", the same as no match.
        Try
            For Each ItemTerminal As ControlFiscal.ClsControlFiscal_Config In Me

                ' SeriesAdicionales is a comma-separated list and each entry is trimmed.
                ' SerieDeFactura is compared as given and case-sensitively. Entries are scanned in
                ' list order, so a series listed under two terminals resolves to the first.
                If ItemTerminal IsNot Nothing AndAlso ItemTerminal.ConfigUsuario IsNot Nothing AndAlso Not String.IsNullOrEmpty(ItemTerminal.ConfigUsuario.SeriesAdicionales) Then
                    Dim SeriesAdicionales() As String = ItemTerminal.ConfigUsuario.SeriesAdicionales.Split({","c}, StringSplitOptions.RemoveEmptyEntries)

                    If SeriesAdicionales Is Nothing Then Return ""

                    For Each SerieAdicional As String In SeriesAdicionales
                        If SerieDeFactura = SerieAdicional.Trim Then
                            Return ItemTerminal.ConfigUsuario.Terminal.ToString
                        End If
                    Next
                End If

            Next
        Catch ex As Exception

        End Try

        Return ""

    End Function

End Class
