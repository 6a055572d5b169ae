Imports CapaUtil

''' <summary>
''' The second numbering of the closing listings (their HayQueNumerarDos option): each terminal
''' keeps one counter per kind of listing in Config_ContadorInformes, and a counter that is switched
''' on gives the next number. A terminal, date and shift that were already numbered in this run get
''' the same number again, so a listing and its ticket print carry one number.
''' </summary>
Public Module ShiftCalculator

    Public Enum NumberingKind
        ResumenCaja
        ResumenDiario
        ArqueoCaja
        TotalVentas
    End Enum

    Private ReadOnly Numerados As New Dictionary(Of String, Decimal)

    ''' <summary>
    ''' The next number of the kind's counter of the terminal; 0 when the terminal has no counters
    ''' or that counter is off.
    ''' </summary>
    Public Function ObtenerNumeracion(ByVal Tipo As NumberingKind, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal) As Decimal
        Dim Clave As String = String.Join("|", Tipo, Terminal, Fecha.ToString("yyyyMMdd"), Turno)
        SyncLock Numerados
            Dim Numero As Decimal
            If Numerados.TryGetValue(Clave, Numero) Then Return Numero

            Dim Activo As String = Tipo.ToString()
            Dim Contador As String = "Contador_" & Activo
            Dim Contadores As New DataTable
            Using Ta As New zTableAdapter
                Dim Terminal_ As New SqlClient.SqlParameter("@Terminal", Terminal)
                Ta.FillConParametros(Contadores, Activo & "," & Contador, "Config_ContadorInformes", "Terminal = @Terminal", New List(Of SqlClient.SqlParameter) From {Terminal_})
                If Contadores.Rows.Count = 0 OrElse IsDBNull(Contadores.Rows(0)(Activo)) OrElse Not CBool(Contadores.Rows(0)(Activo)) Then Return 0
                If Not IsDBNull(Contadores.Rows(0)(Contador)) Then Numero = CDec(Contadores.Rows(0)(Contador))
                Numero += 1
                Ta.EjecutarEscalarConParametros("UPDATE Config_ContadorInformes SET " & Contador & " = @Numero WHERE Terminal = @Terminal",
                                                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Numero", Numero), New SqlClient.SqlParameter("@Terminal", Terminal)})
            End Using
            Numerados(Clave) = Numero
            Return Numero
        End SyncLock
    End Function

End Module
